Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Une classe de ressource fortement typée destinée, entre autres, à la consultation des chaînes localisées.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Retourne l'instance ResourceManager mise en cache utilisée par cette classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("PrireNo.Resources", GetType(Resources).Assembly)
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
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _5_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_5_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property A_propos() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A_propos", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Acceuil() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Acceuil", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Acceuil_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Acceuil_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aide() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aide", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aide_débits() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aide_débits", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aide_pdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aide_pdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aide_simultanéité() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aide_simultanéité", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aide_sur_la_page() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aide_sur_la_page", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aide_sur_la_page_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aide_sur_la_page_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Arrière_plan_simultanéité_coll1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Arrière_plan_simultanéité_coll1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Arrière_plan_simultanéité_coll2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Arrière_plan_simultanéité_coll2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Arrière_plan_simultanéité_ind1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Arrière_plan_simultanéité_ind1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Arrière_plan_simultanéité_ind2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Arrière_plan_simultanéité_ind2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Attention() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Attention", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bannière1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bannière1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bannière2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bannière2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BB_BP_PI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BB_BP_PI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BB_BPLO__BP_PB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BB_BPLO__BP_PB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BB_BPLO__BP_PH() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BB_BPLO__BP_PH", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BB_BPLO__dallage_PB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BB_BPLO__dallage_PB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bg_BP_PB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bg_BP_PB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bg_BP_PH() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bg_BP_PH", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bg_BP_PI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bg_BP_PI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bg_dallage_PB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bg_dallage_PB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bg_OL_PB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bg_OL_PB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bg_OL_PI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bg_OL_PI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bibliothèque() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bibliothèque", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bibliothèque_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bibliothèque_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bois() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bois", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bouton_calculer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bouton_calculer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bouton_calculer_grand() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bouton_calculer_grand", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bouton_calculer_petit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bouton_calculer_petit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bouton_calculer_surpuissance() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bouton_calculer_surpuissance", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bouton_diagramme() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bouton_diagramme", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bouton_Diagramme_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bouton_Diagramme_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bouton_FAQ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bouton_FAQ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bouton_FAQ_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bouton_FAQ_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bouton_recap_deper() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bouton_recap_deper", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bouton_recap_deper_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bouton_recap_deper_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BPLO_BP_PI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BPLO_BP_PI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Br_BP_PB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Br_BP_PB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Br_BP_PH() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Br_BP_PH", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Br_BP_PI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Br_BP_PI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Br_dallage_PB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Br_dallage_PB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Br_OL_PB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Br_OL_PB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Br_OL_PH() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Br_OL_PH", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Br_OL_PI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Br_OL_PI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Brique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Brique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cadre() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cadre", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Cadre_déperditions() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cadre_déperditions", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cadre_surpuissance() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cadre surpuissance", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Calcul_dep_Linéique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Calcul_dep_Linéique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Calcul_dep_ouvrant() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Calcul_dep_ouvrant", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Calcul_dep_surface() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Calcul_dep_surface", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Calcul_dep_totale() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Calcul_dep_totale", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Calcul_dep_VMC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Calcul_dep_VMC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Carre_CTA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Carre_CTA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Carre_CTA3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Carre_CTA3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Carre_CTAdouble() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Carre_CTAdouble", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Carre_CTAdouble2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Carre_CTAdouble2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property carre2_cta() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("carre2_cta", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chaudière() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chaudière", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chaudiere_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chaudiere_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chaudièrepaint() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chaudièrepaint", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Close() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Close", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Coeff_appareils() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Coeff_appareils", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Coeff_b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Coeff_b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Coeff_baignoire() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Coeff_baignoire", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Coeff_baignoire_inf_150l() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Coeff_baignoire_inf_150l", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Coeff_baignoire_sup_150l() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Coeff_baignoire_sup_150l", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Coeff_douche_poste_d_eau() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Coeff_douche_poste_d_eau", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Coeff_evier_timbre_d_office() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Coeff_evier_timbre_d_office", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Coeff_lavabo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Coeff_lavabo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Coeff_WC_lave_mains() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Coeff_WC_lave_mains", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Coeff_WC_machine_à_laver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Coeff_WC_machine_à_laver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Conditions_extérieures_de_base() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Conditions_extérieures_de_base", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Conductivités_thermiques() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Conductivités_thermiques", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Conduite_cylindrique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Conduite_cylindrique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Conduite_rectangulaire() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Conduite_rectangulaire", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Contreplaqué() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Contreplaqué", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Côté_droit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Côté_droit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Côté_droit2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Côté_droit2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Côté_gauche() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Côté_gauche", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Côté_gauche1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Côté_gauche1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Côté_gauche2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Côté_gauche2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_avec_recyclage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_avec_recyclage", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_avec_recyclage_batterie_chaude___humidificateur() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_avec_recyclage_batterie_chaude___humidificateur", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_avec_recyclage_batterie_froide() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_avec_recyclage_batterie_froide", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_chauffage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_chauffage", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_chauffage_sans_recyclage_avec_échangeur() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_chauffage_sans_recyclage_avec_échangeur", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_clique_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_clique_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_echangeur() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_echangeur", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_échangeur_BC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_échangeur_BC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_echangeur_BC_humi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_echangeur_BC_humi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_echangeur_BF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_echangeur_BF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_h", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_h_mélange() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_h_mélange", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_h_mélange2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_h_mélange2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_hS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_hS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_Pbat1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_Pbat1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_Pbat2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_Pbat2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_Pbat3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_Pbat3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_Pech() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_Pech", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_Psat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_Psat", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_Pv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_Pv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_Qm_eau1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_Qm_eau1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_Qm_eau2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_Qm_eau2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_Qm_eau3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_Qm_eau3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_QmS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_QmS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_QmS2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_QmS2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_QvS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_QvS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_récap_avec_recyclage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_récap_avec_recyclage", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_récap_avec_recyclage2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_récap_avec_recyclage2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_récap_sans_humi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_récap_sans_humi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_récap_sans_humi_sans_recy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_récap_sans_humi_sans_recy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_recyclage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_recyclage", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_recyclage_BC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_recyclage_BC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_recyclage_BC_humi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_recyclage_BC_humi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_recyclage_BF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_recyclage_BF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_recyclage_BFseche() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_recyclage_BFseche", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_refroidissement() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_refroidissement", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_refroidissement_sans_recyclage_avec_échangeur() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_refroidissement_sans_recyclage_avec_échangeur", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_sans_recyclage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_sans_recyclage", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_sans_recyclage_avec_échangeur() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_sans_recyclage_avec_échangeur", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_sans_recyclage_batterie_chaude___humidificateur() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_sans_recyclage_batterie_chaude___humidificateur", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_sans_recyclage_batterie_froide() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_sans_recyclage_batterie_froide", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_sans_recyclage_sans_recyclage_avec_échangeur() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_sans_recyclage_sans_recyclage_avec_échangeur", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_v() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_v", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_VMC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_VMC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_w() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_w", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_w_mélange() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_w_mélange", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_w_mélange2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_w_mélange2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CTA_wS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_wS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property d1d_0_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("d1d_0_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property d1d_0_75() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("d1d_0_75", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property d1d_sup075() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("d1d_sup075", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Débits_autre_appareil() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Débits_autre_appareil", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Débits_bac_à_laver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Débits_bac_à_laver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Débits_baignoire() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Débits_baignoire", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Débits_bidet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Débits_bidet", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Débits_de_base() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Débits_de_base", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Débits_douche() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Débits_douche", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Débits_evier_timbre_d_office() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Débits_evier_timbre_d_office", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Débits_lavabo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Débits_lavabo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Débits_lavabo_collectif() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Débits_lavabo_collectif", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Débits_lave_mains() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Débits_lave_mains", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Débits_machine_à_laver_la_vaiselle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Débits_machine_à_laver_la_vaiselle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Débits_machine_à_laver_le_linge() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Débits_machine_à_laver_le_linge", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Débits_poste_d_eau_robinet_1_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Débits_poste_d_eau_robinet_1_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Débits_poste_d_eau_robinet_3_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Débits_poste_d_eau_robinet_3_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Débits_urinoir_à_action_siphonique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Débits_urinoir_à_action_siphonique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Débits_urinoir_avec_robinet_ind() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Débits_urinoir_avec_robinet_ind", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Débits_WC_avec_réservoir_de_chasse() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Débits_WC_avec_réservoir_de_chasse", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Débits_WC_avec_robinet_de_chasse() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Débits_WC_avec_robinet_de_chasse", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Diagramme1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Diagramme1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dimensionnement_de_conduites() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dimensionnement_de_conduites", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dimensionnement_de_conduites_aérauliques() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dimensionnement_de_conduites_aérauliques", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dimensionnement_de_conduites_aérauliques_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dimensionnement_de_conduites_aérauliques_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dimensionnement_de_conduites_aérauliques_en_cours() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dimensionnement_de_conduites_aérauliques_en_cours", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dimensionnement_de_conduites_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dimensionnement_de_conduites_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dimensionnement_de_conduites_hydrauliques() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dimensionnement_de_conduites_hydrauliques", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dimensionnement_de_conduites_hydrauliques_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dimensionnement_de_conduites_hydrauliques_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dimensionnement_de_conduites_hydrauliques_en_cours() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dimensionnement_de_conduites_hydrauliques_en_cours", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Echangeur() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Echangeur", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Efficacité_échangeur() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Efficacité_échangeur", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property efficacité_échangeur2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("efficacité_échangeur2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Encadré() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Encadré", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encadré_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encadré_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encadré_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encadré_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encadré_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encadré_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encadré_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encadré_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encadré_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encadré_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encadré_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encadré_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encadré_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encadré_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encadré_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encadré_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property encadré_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("encadré_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Encadré_calcule() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Encadré_calcule", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Encadré_linéique_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Encadré_linéique_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Encadré_linéique_bas_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Encadré_linéique_bas_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Encadré_linéique_bas_3_bis() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Encadré_linéique_bas_3_bis", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Encadré_linéique_bas_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Encadré_linéique_bas_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Encadré_linéique_bas_4_bis() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Encadré_linéique_bas_4_bis", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Encadré_linéique_haut_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Encadré_linéique_haut_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Encadré_linéique_haut_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Encadré_linéique_haut_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Encadré_linéique_haut_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Encadré_linéique_haut_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Enduit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Enduit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Enduit1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Enduit1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property enduit2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("enduit2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Entrer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Entrer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Expansion1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Expansion1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Expansion2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Expansion2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Expansion3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Expansion3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Expansion4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Expansion4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Expansion5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Expansion5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Expansion6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Expansion6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Expansion7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Expansion7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FAQ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FAQ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FAQ_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FAQ_01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FAQ_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FAQ_02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FAQ_03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FAQ_03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FAQ_04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FAQ_04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FAQ_05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FAQ_05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FAQ_06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FAQ_06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FAQ_07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FAQ_07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FAQ_08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FAQ_08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FAQ_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FAQ_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Feuille_de_calcul() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Feuille_de_calcul", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Feuille_de_calcul_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Feuille_de_calcul_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Feuille_de_calcul_clique1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Feuille_de_calcul_clique1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Feuille_de_calcul_débit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Feuille_de_calcul_débit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Feuille_de_calcul_pdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Feuille_de_calcul_pdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property fleche_bas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fleche_bas", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property fleche_haut() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fleche_haut", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Icon similaire à (Icône).
        '''</summary>
        Friend ReadOnly Property gte1() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("gte1", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Icone_fermer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Icone_fermer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Icone_imprimer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Icone_imprimer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Icone_main() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Icone_main", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Icone_main_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Icone_main_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Imprimer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Imprimer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Imprimer_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Imprimer_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Imprimer_clique2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Imprimer_clique2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Imprimer2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Imprimer2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Install_collectives() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Install_collectives", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Install_individuelles() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Install_individuelles", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Isolant() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Isolant", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Icon similaire à (Icône).
        '''</summary>
        Friend ReadOnly Property iutnantes() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("iutnantes", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Laine_de_chanvre() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Laine_de_chanvre", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Lame_d_air() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Lame_d_air", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Lame_d_air1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Lame_d_air1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Liens_internet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Liens_internet", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property lin_exemple() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lin_exemple", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Linéique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Linéique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Linéique_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Linéique_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Linéique1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Linéique1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Icon similaire à (Icône).
        '''</summary>
        Friend ReadOnly Property Logo() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("Logo", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Logo_GTE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Logo_GTE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Logo_GTE2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Logo_GTE2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Logo_IUT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Logo_IUT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Logo_RALVOZO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Logo_RALVOZO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Logo_IUT1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Logo_IUT1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Logo_IUT2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Logo_IUT2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Logo_Univ_Meldato() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Logo_Univ_Meldato", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Logo_Univ_Meldato2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Logo_Univ_Meldato2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Logo1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Logo1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Maison__schéma_mur() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Maison__schéma_mur", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Maison__schéma_plafond() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Maison__schéma_plafond", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Maison__schéma_plancher() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Maison__schéma_plancher", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Maison_Schéma() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Maison_Schéma", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Menu_barre_horizontale() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Menu_barre_horizontale", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Menu_barre_verticale() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Menu_barre_verticale", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Méthode_de_calcul___Calcul_des_déperditions_à_travers_un_mur() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Méthode_de_calcul___Calcul_des_déperditions_à_travers_un_mur", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Méthode_de_calcul___Dimensionnement_d_un_vase_d_expansion() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Méthode_de_calcul___Dimensionnement_d_un_vase_d_expansion", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Byte[].
        '''</summary>
        Friend ReadOnly Property Méthode_de_calcul___Dimensionnement_d_un_vase_d_expansion1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Méthode_de_calcul___Dimensionnement_d_un_vase_d_expansion1", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Méthode_de_calcul___Simultanéité() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Méthode_de_calcul___Simultanéité", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Méthode_de_calcul___Simultanéité1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Méthode_de_calcul___Simultanéité1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Méthode_de_calcul___Simultanéité2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Méthode_de_calcul___Simultanéité2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Méthode_de_calcul___Simultanéité3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Méthode_de_calcul___Simultanéité3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Mur() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mur", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_bois() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_bois", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_bois_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_bois_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_brique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_brique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_brique_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_brique_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Mur_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mur_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_défaut() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_défaut", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_défaut_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_défaut_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_défaut_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_défaut_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_défaut_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_défaut_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_défaut_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_défaut_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_défaut_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_défaut_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_défaut_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_défaut_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_défaut_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_défaut_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_défaut_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_défaut_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_défaut_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_défaut_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_défaut_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_défaut_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_enduit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_enduit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_enduit_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_enduit_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_enduit2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_enduit2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_enduit2_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_enduit2_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_isolant() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_isolant", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_isolant_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_isolant_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_Lame_d_air() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_Lame_d_air", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_Lame_d_air_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_Lame_d_air_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_parpaing() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_parpaing", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_parpaing_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_parpaing_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_platre() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_platre", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mur_platre_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mur_platre_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Mur_primaire() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mur_primaire", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property o_30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("o_30", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property o_45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("o_45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property o_60() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("o_60", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property o_75() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("o_75", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property o_90() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("o_90", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Organi_chauff_sans_humi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Organi_chauff_sans_humi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Organi_refroidissement() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Organi_refroidissement", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Page_Acceuil_Mur() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Page_Acceuil_Mur", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Page_CTA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Page_CTA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Page_CTA1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Page_CTA1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Page_CTA2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Page_CTA2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Parpaing() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Parpaing", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_11_dallage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_11_dallage", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_11_dallage_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_11_dallage_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_11_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_11_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_12_dallage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_12_dallage", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_12_dallage_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_12_dallage_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_12_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_12_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_13_dallage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_13_dallage", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_13_dallage_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_13_dallage_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_13_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_13_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_21_dallage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_21_dallage", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_21_dallage_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_21_dallage_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_21_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_21_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_22_dallage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_22_dallage", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_22_dallage_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_22_dallage_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_22_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_22_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_23_dallage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_23_dallage", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_23_dallage_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_23_dallage_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_23_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_23_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_31_dallage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_31_dallage", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_31_dallage_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_31_dallage_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_31_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_31_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_32_dallage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_32_dallage", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_32_dallage_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_32_dallage_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_32_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_32_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_33_dallage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_33_dallage", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_33_dallage_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_33_dallage_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PB_33_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PB_33_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PH_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PH_11_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_11_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PH_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PH_12_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_12_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PH_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PH_13_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_13_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PH_21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PH_21_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_21_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PH_22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PH_22_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_22_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PH_23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PH_23_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_23_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PH_31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PH_31_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_31_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PH_311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PH_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PH_32_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_32_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PH_33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PH_33_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_33_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PI_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PI_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PI_1_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PI_1_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PI_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PI_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PI_2_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PI_2_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PI_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PI_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PI_3_Fdc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PI_3_Fdc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PL_bois() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PL_bois", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PL_Brique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PL_Brique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PL_Contreplaqué() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PL_Contreplaqué", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Pl_Enduit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pl_Enduit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PL_enduit2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PL_enduit2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PL_Isolant() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PL_Isolant", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PL_Laine_de_chanvre() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PL_Laine_de_chanvre", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PL_Lame_d_air() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PL_Lame_d_air", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PL_Parpaing() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PL_Parpaing", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_bois() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_bois", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_bois_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_bois_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_dalle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_dalle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_dalle_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_dalle_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_défaut() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_défaut", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_défaut_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_défaut_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_défaut_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_défaut_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_défaut_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_défaut_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_défaut_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_défaut_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_défaut_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_défaut_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_défaut_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_défaut_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_défaut_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_défaut_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_défaut_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_défaut_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_défaut_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_défaut_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_défaut_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_défaut_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_défaut_vignette1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_défaut_vignette1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_enduit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_enduit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_enduit_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_enduit_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_enduit2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_enduit2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_enduit2_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_enduit2_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_isolant() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_isolant", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_isolant_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_isolant_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_platre() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_platre", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pla_platre_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pla_platre_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plafond_ardoise() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plafond_ardoise", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plafond_ardoise_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plafond_ardoise_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Plafond_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Plafond_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plafond_Lame_d_air() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plafond_Lame_d_air", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plafond_tuile() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plafond_tuile", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plafond_tuile_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plafond_tuile_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Plafond1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Plafond1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plancher_argile() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plancher_argile", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plancher_argile_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plancher_argile_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Plancher_bas_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Plancher_bas_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Plancher_bas1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Plancher_bas1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plancher_Caoutchouc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plancher_Caoutchouc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plancher_Caoutchouc_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plancher_Caoutchouc_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plancher_chape() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plancher_chape", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plancher_chape_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plancher_chape_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plancher_fibre_de_bois() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plancher_fibre_de_bois", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plancher_fibre_de_bois_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plancher_fibre_de_bois_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plancher_fibre_de_bois1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plancher_fibre_de_bois1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plancher_polystyrène() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plancher_polystyrène", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plancher_polystyrène_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plancher_polystyrène_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plancher_polyuréthane() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plancher_polyuréthane", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plancher_polyuréthane_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plancher_polyuréthane_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plancher_roche() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plancher_roche", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plancher_roche_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plancher_roche_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plancher_sable() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plancher_sable", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plancher_sable_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plancher_sable_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plancher_tapis() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plancher_tapis", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property plancher_tapis_vignette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plancher_tapis_vignette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Plancher2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Plancher2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Platre() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Platre", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pro_fluid_44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pro_fluid_44", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Puissance_batterie() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Puissance_batterie", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Qmeau_chiffre() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Qmeau_chiffre", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Qmeau_litté() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Qmeau_litté", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Quitter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Quitter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rcalc1comp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rcalc1comp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rcalc2comp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rcalc2comp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rcalc3comp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rcalc3comp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rcalc4comp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rcalc4comp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rcalc5comp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rcalc5comp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rcalc6comp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rcalc6comp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rcalc7comp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rcalc7comp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rcalc8comp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rcalc8comp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rcalc9comp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rcalc9comp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rd_0_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rd_0_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rd_0_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rd_0_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rd_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rd_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Remise_à_zéro() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Remise_à_zéro", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Remise_à_zéro_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Remise_à_zéro_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Résistance_thermique_d_un_mur() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Résistance_thermique_d_un_mur", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Résistance_thermique_d_un_mur_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Résistance_thermique_d_un_mur_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Retour() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Retour", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rien_Fond() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rien_Fond", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Sans_titre() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sans_titre", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Sans_titre2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sans_titre2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Sans_titre3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sans_titre3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property separation() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("separation", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Séparation_horizontale() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Séparation_horizontale", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Séparation_verticale() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Séparation_verticale", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Simultanéité() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Simultanéité", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Simultanéité_barre1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Simultanéité_barre1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Simultanéité_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Simultanéité_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Simultanéité_éq1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Simultanéité_éq1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Simultanéité_éq2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Simultanéité_éq2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Simultanéité_éq3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Simultanéité_éq3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Simultanéité_éq4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Simultanéité_éq4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Simultanéité1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Simultanéité1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Simultanéité2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Simultanéité2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tableau_VMC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tableau_VMC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tairsoufflée() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tairsoufflée", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tairsoufflée_lit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tairsoufflée_lit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tapt_chiffre() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tapt_chiffre", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tapt_litté() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tapt_litté", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tareje_chiffre() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tareje_chiffre", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Tareje_litté() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tareje_litté", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ucalc1comp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ucalc1comp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ucalc2comp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ucalc2comp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ucalc3comp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ucalc3comp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ucalc4comp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ucalc4comp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ucalc5comp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ucalc5comp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ucalc6comp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ucalc6comp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ucalc7comp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ucalc7comp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ucalc8comp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ucalc8comp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ucalc9comp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ucalc9comp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Vase_d_expansion() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Vase_d_expansion", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Vase_d_expansion_clique() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Vase_d_expansion_clique", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Vase_d_expansion2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Vase_d_expansion2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Version_logiciel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Version_logiciel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property vide() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vide", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wapt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wapt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
