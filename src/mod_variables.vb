Option Strict Off
Option Explicit On
Module mod_variables

    '=======================================================
    '============================================================
    '=================================================================
    'variables generales

    Public Const pi = 3.14159265358979
    Public Const correcteur_graphique As Single = 3.4
    Public titre_logiciel As String
    Public type_version As Single
    Public type_modele As String
    Public type_engrenage As String
    Public No_etage_train As String
    Public nom_entreprise As String
    Public langue As Integer
    Public date_limite_exploitation As Date
    Public date_limite_utilisation
    Public nb_utilisation_demo As Single
    Public type_rapport As String
    Public NoLogicielOuvert As Integer
    Public MsgChangementEtage As String
    Public ChangerEtage As String

    'fichiers
    Public FileFichier As String
    Public FileRessource As String
    Public FileINI As String
    Public FileTMP As String
    Public FileDXF As String
    Public FileTXT As String
    Public fileCompanyLogo As String
    Public FileOuvert As String
    Public valeur
    Public index_export As String
    Public index_information As String
    Public index_caption As Integer
    Public index_calcul_boucle As Integer
    Public index_calcul_tolerance_effectue As Boolean
    Public index_calcul_simulation_effectue As Boolean
    Public index_calcul_rfmax As Integer
    Public basic_expert As Boolean
    Public affiche_element1 As Boolean
    Public affiche_element2 As Boolean
    Public message As String
    Public reponse As String
    Public lab As Label
    Public dessin As System.Drawing.Graphics
    Public echelle_ecran As Single
    Public marge_ecran As Single
    Public rapport_etude As String
    Public point1 As Single
    Public point2 As Single
    Public i, j
    Public nombre1, nombre2, nombre3
    Public valeur1, valeur2, valeur3, valeur4, valeur4_1, valeur4_2 As Double
    Public coef, ratio As Double

    'variables relatives a la souris
    Public PointEcranX As Single
    Public PointEcranY As Single
    Public DeplaceObjet As Boolean
    Public ptX As Single
    Public ptY As Single

    'FONCTIONS UTILES POUR MENUS VARIABLES
    Public texte_objets(9999) As String
    Public taille_font As String = "size=""2"">"

    Public nb_dent1(6) As Double
    Public nb_dent2(6) As Double
    Public nb_dent3(6) As Double
    Public da1(6) As Double
    Public da2(6) As Double
    Public da3(6) As Double
    Public df1(6) As Double
    Public df2(6) As Double
    Public df3(6) As Double
    Public deport_1(6) As Double
    Public deport_2(6) As Double
    Public deport_3(6) As Double
    Public st_1(6) As Double
    Public dp1(6) As Double
    Public dp2(6) As Double
    Public dp3(6) As Double
    Public db1(6) As Double
    Public db2(6) As Double
    Public db3(6) As Double
    Public aw(6) As Double
    Public module_t_(6) As Double
    Public alpha_n_(6) As Double
    Public invalpha_t_(6) As Double
    Public rapport(6) As Double
    Public rendement_1(6) As Double
    Public vitesse_global_entree As Double = 0
    Public vitesse_global_sortie As Double = 0
    Public vitesse_entree(6) As Double
    Public vitesse_sortie(6) As Double
    Public VitRotation_1(6) As Double
    Public VitRotation_2(6) As Double
    Public VitRotation_3(6) As Double
    Public VitRotation_4(6) As Double
    Public couple_global_entree As Double = 0
    Public couple_global_sortie As Double = 0
    Public couple_entree(6) As Double
    Public couple_sortie(6) As Double
    Public couple_1(6) As Double
    Public couple_2(6) As Double
    Public couple_3(6) As Double
    Public couple_4(6) As Double
    Public NbTours_global_entree As Double = 0
    Public NbTours_global_sortie As Double = 0
    Public NbTours_entree(6) As Double
    Public NbTours_sortie(6) As Double
    Public NbTours_1(6) As Double
    Public NbTours_2(6) As Double
    Public NbTours_3(6) As Double
    Public NbTours_4(6) As Double
    Public NbCycles_1(6) As Double
    Public NbCycles_2(6) As Double
    Public NbCycles_3(6) As Double
    Public NbCycles_4(6) As Double
    Public Nb_Satellites(6) As Double
    Public element_fixe_epi(6) As Integer
    Public element_moteur_epi(6) As Integer
    Public element_moteur As Integer = 1
    Public element_moteur_(6) As Integer
    Public module_n_moy(9) As Double
    Public module_n_arith_min(9) As Double
    Public module_n_arith_max(9) As Double
    Public coef_rep_st_moy(9) As Double
    Public coef_rep_st_arith_min(9) As Double
    Public coef_rep_st_arith_max(9) As Double
    Public deport1_moy(9) As Double
    Public deport2_moy(9) As Double
    Public deport3_moy(9) As Double
    Public deport1_arith_min(9) As Double
    Public deport2_arith_min(9) As Double
    Public deport3_arith_min(9) As Double
    Public deport1_arith_max(9) As Double
    Public deport2_arith_max(9) As Double
    Public deport3_arith_max(9) As Double
    Public dtete1_moy(9) As Double
    Public dtete2_moy(9) As Double
    Public dtete3_moy(9) As Double
    Public dtete1_arith_min(9) As Double
    Public dtete2_arith_min(9) As Double
    Public dtete3_arith_min(9) As Double
    Public dtete1_arith_max(9) As Double
    Public dtete2_arith_max(9) As Double
    Public dtete3_arith_max(9) As Double
    Public dpied1_moy(9) As Double
    Public dpied2_moy(9) As Double
    Public dpied3_moy(9) As Double
    Public dpied1_arith_min(9) As Double
    Public dpied2_arith_min(9) As Double
    Public dpied3_arith_min(9) As Double
    Public dpied1_arith_max(9) As Double
    Public dpied2_arith_max(9) As Double
    Public dpied3_arith_max(9) As Double
    Public entraxe_w_moy(9) As Double
    Public entraxe_w_arith_min(9) As Double
    Public entraxe_w_arith_max(9) As Double
    Public entraxe_min_moy(9) As Double
    Public entraxe_min_couronne_moy(9) As Double
    Public entraxe_min_arith_min(9) As Double
    Public entraxe_min_couronne_arith_min(9) As Double
    Public entraxe_min_arith_max(9) As Double
    Public entraxe_min_couronne_arith_max(9) As Double
    Public epsA_moy(9) As Double
    Public epsA_arith_min(9) As Double
    Public epsA_arith_max(9) As Double
    Public epsA_stat_min(9) As Double
    Public epsA_stat_max(9) As Double
    Public epsA_epic_moy(9) As Double
    Public epsA_epic_arith_min(9) As Double
    Public epsA_epic_arith_max(9) As Double
    Public epsA_epic_stat_min(9) As Double
    Public epsA_epic_stat_max(9) As Double
    Public epsG_moy(9) As Double
    Public epsG_arith_min(9) As Double
    Public epsG_arith_max(9) As Double
    Public epsG_stat_min(9) As Double
    Public epsG_stat_max(9) As Double
    Public epsG_epic_moy(9) As Double
    Public epsG_epic_arith_min(9) As Double
    Public epsG_epic_arith_max(9) As Double
    Public epsG_epic_stat_min(9) As Double
    Public epsG_epic_stat_max(9) As Double
    Public jb_moy(9) As Double
    Public jb_arith_min(9) As Double
    Public jb_arith_max(9) As Double
    Public jb_stat_min(9) As Double
    Public jb_stat_max(9) As Double
    Public jb_epic_moy(9) As Double
    Public jb_epic_arith_min(9) As Double
    Public jb_epic_arith_max(9) As Double
    Public jb_epic_stat_min(9) As Double
    Public jb_epic_stat_max(9) As Double
    Public jfd1_moy(9) As Double
    Public jfd1_arith_min(9) As Double
    Public jfd1_arith_max(9) As Double
    Public jfd1_stat_min(9) As Double
    Public jfd1_stat_max(9) As Double
    Public jfd1_epic_moy(9) As Double
    Public jfd1_epic_arith_min(9) As Double
    Public jfd1_epic_arith_max(9) As Double
    Public jfd1_epic_stat_min(9) As Double
    Public jfd1_epic_stat_max(9) As Double
    Public jfd2_moy(9) As Double
    Public jfd2_arith_min(9) As Double
    Public jfd2_arith_max(9) As Double
    Public jfd2_stat_min(9) As Double
    Public jfd2_stat_max(9) As Double
    Public jfd2_epic_moy(9) As Double
    Public jfd2_epic_arith_min(9) As Double
    Public jfd2_epic_arith_max(9) As Double
    Public jfd2_epic_stat_min(9) As Double
    Public jfd2_epic_stat_max(9) As Double
    Public jrap1_moy(9) As Double
    Public jrap1_arith_min(9) As Double
    Public jrap1_arith_max(9) As Double
    Public jrap1_stat_min(9) As Double
    Public jrap1_stat_max(9) As Double
    Public jrap1_epic_moy(9) As Double
    Public jrap1_epic_arith_min(9) As Double
    Public jrap1_epic_arith_max(9) As Double
    Public jrap1_epic_stat_min(9) As Double
    Public jrap1_epic_stat_max(9) As Double
    Public jrap2_moy(9) As Double
    Public jrap2_arith_min(9) As Double
    Public jrap2_arith_max(9) As Double
    Public jrap2_stat_min(9) As Double
    Public jrap2_stat_max(9) As Double
    Public jrap2_epic_moy(9) As Double
    Public jrap2_epic_arith_min(9) As Double
    Public jrap2_epic_arith_max(9) As Double
    Public jrap2_epic_stat_min(9) As Double
    Public jrap2_epic_stat_max(9) As Double
    Public gs1_moy(9) As Double
    Public gs1_arith_min(9) As Double
    Public gs1_arith_max(9) As Double
    Public gs1_stat_min(9) As Double
    Public gs1_stat_max(9) As Double
    Public gs1_epic_moy(9) As Double
    Public gs1_epic_arith_min(9) As Double
    Public gs1_epic_arith_max(9) As Double
    Public gs1_epic_stat_min(9) As Double
    Public gs1_epic_stat_max(9) As Double
    Public gs2_moy(9) As Double
    Public gs2_arith_min(9) As Double
    Public gs2_arith_max(9) As Double
    Public gs2_stat_min(9) As Double
    Public gs2_stat_max(9) As Double
    Public gs2_epic_moy(9) As Double
    Public gs2_epic_arith_min(9) As Double
    Public gs2_epic_arith_max(9) As Double
    Public gs2_epic_stat_min(9) As Double
    Public gs2_epic_stat_max(9) As Double
    Public interference_moy(9) As String
    Public interference_arith_min(9) As String
    Public interference_arith_max(9) As String
    Public interference_stat_min(9) As String
    Public interference_stat_max(9) As String
    Public interference_epic_moy(9) As String
    Public interference_epic_arith_min(9) As String
    Public interference_epic_arith_max(9) As String
    Public interference_epic_stat_min(9) As String
    Public interference_epic_stat_max(9) As String
    Public sigmaF1_moy(9) As Double
    Public sigmaF1_arith_min(9) As Double
    Public sigmaF1_arith_max(9) As Double
    Public sigmaF1_stat_min(9) As Double
    Public sigmaF1_stat_max(9) As Double
    Public sigmaF2_moy(9) As Double
    Public sigmaF2_arith_min(9) As Double
    Public sigmaF2_arith_max(9) As Double
    Public sigmaF2_stat_min(9) As Double
    Public sigmaF2_stat_max(9) As Double
    Public sigmaF2_epic_moy(9) As Double
    Public sigmaF2_epic_arith_min(9) As Double
    Public sigmaF2_epic_arith_max(9) As Double
    Public sigmaF2_epic_stat_min(9) As Double
    Public sigmaF2_epic_stat_max(9) As Double
    Public sigmaF3_epic_moy(9) As Double
    Public sigmaF3_epic_arith_min(9) As Double
    Public sigmaF3_epic_arith_max(9) As Double
    Public sigmaF3_epic_stat_min(9) As Double
    Public sigmaF3_epic_stat_max(9) As Double
    Public AI_moy(9) As Double
    Public AI_stat_min(9) As Double
    Public AI_stat_max(9) As Double
    Public AI_epic_moy(9) As Double
    Public AI_epic_stat_min(9) As Double
    Public AI_epic_stat_max(9) As Double
    Public IB_moy(9) As Double
    Public IB_stat_min(9) As Double
    Public IB_stat_max(9) As Double
    Public IB_epic_moy(9) As Double
    Public IB_epic_stat_min(9) As Double
    Public IB_epic_stat_max(9) As Double
    Public IT1_moy(9) As Double
    Public IT1_stat_min(9) As Double
    Public IT1_stat_max(9) As Double
    Public IT1_epic_moy(9) As Double
    Public IT1_epic_stat_min(9) As Double
    Public IT1_epic_stat_max(9) As Double
    Public IT2_moy(9) As Double
    Public IT2_stat_min(9) As Double
    Public IT2_stat_max(9) As Double
    Public IT2_epic_moy(9) As Double
    Public IT2_epic_stat_min(9) As Double
    Public IT2_epic_stat_max(9) As Double
    Public O2T1_moy(9) As Double
    Public O2T1_stat_min(9) As Double
    Public O2T1_stat_max(9) As Double
    Public TexteTableau(30) As String

    'CALCULS IMPRESSION RAPPORT PERFORMANCES ROULEMENTS, GLISSEMENT, PUISSANCE PERDUE
    Public taille_ecran As String
    Public rapport_global As Double
    Public rendement1_global As Double

    'les rendements
    Public rendement As Double
    Public rendement1 As Double
    Public rendement2 As Double
    Public rendement3 As Double

    'rendements particuliers
    Public rendement1_DteteVis As Double
    Public rendement1_DactifpiedVis As Double
    Public rendement2_DteteVis As Double
    Public rendement2_DactifpiedVis As Double
    'rendement particulier epicycloidal: intervention du coef alpha_w
    Public rendement_epic As Double

    'les vitesses et couples
    Public W_entree As Double
    Public W_sortie As Double
    Public VitRotation1 As Double
    Public VitRotation2 As Double
    Public VitRotation3 As Double
    Public VitRotation4 As Double
    Public C_entree As Double
    Public C_sortie As Double
    Public couple1 As Double
    Public couple2 As Double
    Public couple3 As Double
    Public couple4 As Double

    'les nombres de tours
    Public Nb_Tours_entree As Double
    Public Nb_Tours_sortie As Double
    Public NbTours1 As Double
    Public NbTours2 As Double
    Public NbTours3 As Double
    Public NbTours4 As Double
    'les nombres de cycles
    Public NbCycles1 As Double
    Public NbCycles2 As Double
    Public NbCycles3 As Double
    Public NbCycles4 As Double

    'nombre de satellites epicycloidal
    Public NbSatellites As Double

    Public montage_OK_epi As Double
    Public montage_OK As String


    Public element_fixe_epicycloidal As Integer
    Public element_moteur_epicycloidal As Integer
    Public element_1_menant As String
    Public element_2_menant As String

    '=================================================================
    'computations variables

    'les modules
    Public module_n As Double
    Public module_t As Double
    Public module_t1 As Double
    Public module_t2 As Double

    'le nombre de dents
    Public nbdent As Double
    Public nbdent1 As Double
    Public nbdent2 As Double
    Public nbdent3 As Double

    'les diametres
    Public rbase As Double
    Public dbase As Double
    Public dbase1 As Double
    Public dbase2 As Double
    Public dbase3 As Double
    Public rprimitif As Double
    Public dprimitif As Double
    Public dprimitif1 As Double
    Public dprimitif2 As Double
    Public dprimitif3 As Double
    Public rtete As Double
    Public dtete As Double
    Public dtete1 As Double
    Public dtete2 As Double
    Public dtete3 As Double
    Public rpied As Double
    Public dpied As Double
    Public dpied1 As Double
    Public dpied2 As Double
    Public dpied3 As Double

    'les angles de pression
    Public alpha_n As Double 'angle de pression reference taillage
    Public alpha_t As Double 'angle de pression frontal reference taillage
    Public alpha_t1 As Double
    Public alpha_t2 As Double

    Public alpha_wt0 As Double 'angle de pression de fonctionnement a l'entraxe w0
    Public alpha_wt0_epic As Double
    Public alpha_wt1 As Double 'angle de pression de fonctionnement a l'entraxe w
    Public alpha_wt1_epic As Double 'angle de pression de fonctionnement a l'entraxe w pour train epicycloidal

    Public alpha_a1 As Double
    Public alpha_a2 As Double
    Public alpha_a3 As Double

    Public alpha_a1_exact As Double

    Public alpha_a2_exact As Double
    Public alpha_a3_exact As Double

    'angle de pression a dprimitif fonct
    Public alpha_dpfonc1 As Double
    Public alpha_dpfonc2 As Double       'valeur cinematique non hydrodynamique
    Public alpha_dpfonc2_epic As Double
    Public alpha_dpfonc3 As Double

    'involutes  angles de pression
    Public invalpha_n As Double 'angle de pression reference taillage
    Public invalpha_t As Double 'angle de pression frontal reference taillage
    Public invalpha_t1 As Double
    Public invalpha_t2 As Double

    Public invalpha_wt0 As Double 'angle de pression de fonctionnement a l'entraxe w0
    Public invalpha_wt0_epic As Double 'angle de pression de fonctionnement a l'entraxe w0 pour train epicycloidal

    Public invalpha_a1 As Double
    Public invalpha_a2 As Double
    Public invalpha_a3 As Double
    'involute angle de pression a dprimitif fonct
    Public invalpha_dpfonc1 As Double
    Public invalpha_dpfonc2 As Double
    Public invalpha_dpfonc2_epic As Double
    Public invalpha_dpfonc3 As Double


    'les angles des helices
    Public beta As Double 'angle hélice réference dprimitif
    Public beta1 As Double
    Public beta2 As Double
    Public beta3 As Double
    'beta b sur diamètre de base
    Public beta_b As Double
    Public beta_b1 As Double 'angle hélice réference dbase1
    Public beta_b2 As Double 'angle hélice réference dbase2
    'particularites vis
    Public beta_DteteVis As Double 'angle de l'hélice réference dteteVis
    Public beta_DactifpiedVis As Double 'angle de l'hélice réference dbase2
    Public beta_Dmoyen As Double 'angle de l'hélice réference dbase2

    Public sensHelice As String
    Public sensHelice1 As String
    Public sensHelice2 As String
    Public sensHelice3 As String
    Public sensHeliceDroite As String
    Public sensHeliceGauche As String
    Public sensHeliceZero As String

    'le pas de l'helice
    Public pasHelice As Double
    Public pasHelice1 As Double 'pas réference dprimitif
    Public pasHelice2 As Double 'pas reference dprimitif
    Public pasHelice3 As Double
    Public pasAxial As Double

    'les entraxes de fonctionnement minimums
    Public entraxe_min As Double
    Public entraxe_min_couronne As Double

    'entraxe de fonctionnement courant
    Public entraxe_w As Double
    'entraxe demand'e pour engrenage equire
    Public entraxe_demande As Double

    'JEU D'ENTRAXE
    Public jeu_entraxe As Double
    Public nb_etage As Integer

    'les nombres de dents virtuels
    Public Zvirtuel1 As Double
    Public Zvirtuel2 As Double
    Public Zvirtuel3 As Double

    'les deports
    Public deport As Double
    Public deport1 As Double
    Public deport2 As Double
    Public deport3 As Double
    Public somme_deport As Double

    'les epaisseurs sur cylindres primitifs
    Public sn As Double
    Public sn1 As Double
    Public sn2 As Double
    Public sn3 As Double
    Public st As Double
    Public st1 As Double
    Public st2 As Double
    Public st3 As Double

    'les epaisseurs sur cylindres de tete
    Public sta1 As Double
    Public sta2 As Double
    Public sta3 As Double

    'epaisseur a dprimitif fonct
    Public st_dpfonc1 As Double
    Public st_dpfonc2 As Double
    Public st_dpfonc2_epic As Double
    Public st_dpfonc3 As Double

    'le coefficient de repartition des epaisseurs
    Public coef_rep_st As Double

    'JEUX DE FONCTIONNEMENT
    'les jeux de tete
    Public ha As Double
    Public ha1 As Double
    Public ha2 As Double
    Public ha3 As Double

    'les jeux de base
    Public hf As Double
    Public hf1 As Double
    Public hf2 As Double
    Public hf3 As Double

    'les rayons de cremaillere de base
    Public ra As Double
    Public ra1 As Double
    Public ra2 As Double
    Public ra3 As Double
    Public rf As Double
    Public rf1 As Double
    Public rf2 As Double
    Public rf3 As Double
    Public coef_rf As Double

    'les dimensions de chanfrein
    Public chanfreinA As Double
    Public chanfreinA1 As Double
    Public chanfreinA2 As Double
    Public chanfreinA3 As Double
    Public chanfreinB As Double
    Public chanfreinB1 As Double
    Public chanfreinB2 As Double
    Public chanfreinB3 As Double

    'les largeurs de denture
    Public largdent As Double
    Public largdent1 As Double
    Public largdent2 As Double
    Public largdent3 As Double
    Public largdent_min As Double
    Public largdent_min_couronne As Double
    Public largdent1_min As Double
    Public largdent2_min As Double

    'coefficient de recouvrement
    Public dPrimFonct1 As Double 'plus grand
    Public dPrimFonct2 As Double 'plus petit
    Public dPrimFonct2_epic As Double 'plus petit
    Public dPrimFonct3 As Double 'plus grand

    'les coef de recouvrement
    'par calcul cinematique
    Public AI As Double
    Public AI_epic As Double
    Public IB As Double
    Public IB_epic As Double
    Public AB As Double
    Public IT1 As Double
    Public IT1_epic As Double
    Public IT2 As Double
    Public IT2_epic As Double
    Public AI_P100 As Double
    Public IB_P100 As Double
    Public valeurO2T1 As Double
    Public valeurO3T1 As Double 'ratio % de recouvrement de phases de double contact
    'par calcul exact
    Public AI_exact As Double
    Public IB_exact As Double
    Public IT1_exact As Double
    Public IT2_exact As Double
    Public epsilonA_exact As Double
    Public epsilonG_exact As Double

    'cf calc module calcul rapport coefficients de recouvrement
    Public epsilonA As Double
    Public epsilonA_epic As Double
    Public epsilonB As Double
    Public epsilonB_epic As Double
    Public epsilonG As Double
    Public epsilonG_epic As Double
    Public interference As String
    Public interference_epic As String
    Public interference_exact As String

    'les vitesses de glissement
    Public Vr1 As Double
    Public Vr2 As Double
    Public Vga1 As Double
    Public Vga2 As Double
    Public Vga3_1 As Double
    Public Vga3_2 As Double

    'facteurs de glissement
    Public gs1 As Double
    Public gs1_epic As Double
    Public gs2 As Double
    Public gs2_epic As Double
    Public ecart_gs As Double

    'les rayons de contact
    Public Rcontact_unique1 As Double
    Public Rcontact_unique2 As Double
    Public Rcontact_unique3_1 As Double
    Public Rcontact_unique3_2 As Double

    'variables utiles pour optimisation
    Public saillie1_option As Double
    Public saillie2_option As Double
    Public dtete1_option As Double
    Public dtete2_option As Double
    Public deport1_option As Double
    Public deport2_option As Double
    Public module_t_option As Double
    Public beta_option As Double
    Public dprimitif1_option As Double

    'les rapports de train
    Public GearRatio_i As Double
    Public GearRatio_u As Double
    Public GearRatio_i_epic As Double
    Public GearRatio_u_epic As Double
    Public sigma As Double

    'les formes de tete
    Public FormeTete As String
    Public FormeTete1 As String
    Public FormeTete2 As String
    Public FormeTete3 As String
    Public FormePied As String
    Public FormePied1 As String
    Public FormePied2 As String
    Public FormePied3 As String

    'function of beta and beta b
    Public Phi1 As Double
    Public Phi2 As Double
    Public Phi3 As Double
    Public cosPhi As Double
    Public invPhi As Double
    Public invPhi1 As Double
    Public anglePhi As Double
    Public anglePhi1 As Double
    Public anglePhi2 As Double
    Public deltaPhi As Double

    'les longueur actives des flancs et diamètres de montage utiles
    Public rActifPied As Double
    Public rActifPied1 As Double
    Public rActifPied2 As Double
    Public rActifPied3_1 As Double
    Public rActifPied3_2 As Double
    Public rActifTete1 As Double
    Public rActifTete2 As Double
    Public rActifTete3 As Double
    Public dActifTete1 As Double
    Public dActifTete2 As Double
    Public dActifTete3 As Double
    'rayon max a partir duquel la trichoide fait apparaitre un cercle de ma diametre actif de tete
    Public rMaxiTrocoide1 As Double
    Public rMaxiTrocoide2 As Double
    Public rMaxiTrocoide3 As Double
    'rayon min ou le profil terminer par la trichoide fait apparaitre un cercle de mi diametre actif de tete
    Public rMiniTrocoide1 As Double
    Public rMiniTrocoide2 As Double
    Public rMiniTrocoide3 As Double

    'les jeu 
    Public jeu_battement As Double
    Public jeu_battement1 As Double
    Public jeu_battement2 As Double
    Public jeu_battement_epic As Double
    Public angle_battement1 As Double
    Public angle_battement2 As Double
    Public angle_battement3 As Double
    'jeu de battement circonferentiel
    Public jeu_bat_circonf_jwt1 As Double
    Public jeu_bat_circonf_jwt2 As Double
    Public jeu_bat_circonf_jwt2_epic As Double
    Public jeu_bat_circonf_jwt3 As Double
    Public long_P0_P3_1 As Double
    Public long_P0_P3_2 As Double
    'longueur developpante de profil du pignon 1 entre le point actif de pied et celui de tete,
    'mesuré sur la droite d'action
    Public jeu_rActifPied1 As Double
    Public jeu_rActifPied2 As Double
    Public jeu_rActifPied3_1 As Double
    Public jeu_rActifPied3_2 As Double
    'jeu de fond de denture
    Public jeu_fondDent1 As Double
    Public jeu_fondDent2 As Double
    Public jeu_fondDent3_1 As Double
    Public jeu_fondDent3_2 As Double

    Public distance_tete1 As Double
    Public distance_tete2 As Double
    Public distance_tete3 As Double
    Public distance_pied1 As Double
    Public distance_pied2 As Double
    Public distance_pied3 As Double
    Public beta_vis As Double
    Public beta_b_vis As Double
    Public alpha_t_vis As Double
    Public invalpha_t_vis As Double
    Public invteta1_vis As Double
    Public dprimitif1_vis As Double
    Public dbase1_vis As Double
    Public C_deport1_vis As Double
    Public nbdent1_virtuel_crem As Double
    Public dprimitif1_virtuel_crem As Double
    Public dbase1_virtuel_crem As Double
    Public dtete1_virtuel_crem As Double
    Public dpied1_virtuel_crem As Double
    Public deport1_virtuel_crem As Double
    Public epsilon As Double
    Public delta As Double
    Public delta_1 As Double
    Public delta_2 As Double
    Public delta_3 As Double
    Public teta_a1 As Double
    Public teta_a2 As Double
    Public teta_f1 As Double
    Public teta_f2 As Double
    Public delta_a As Double
    Public delta_a1 As Double
    Public delta_a2 As Double
    Public delta_f As Double
    Public delta_f1 As Double
    Public delta_f2 As Double
    Public nbdent_V As Double
    Public nbdent1_V As Double
    Public nbdent2_V As Double
    Public dprimitif1_V As Double
    Public dprimitif2_V As Double
    Public dbase1_V As Double
    Public dbase2_V As Double
    Public dtete1_V As Double
    Public dtete2_V As Double
    Public dpied1_V As Double
    Public dpied2_V As Double
    Public rbase_V As Double
    Public rtete_V As Double
    Public rpied_V As Double
    Public entraxe_min_V As Double
    Public Rp1_V As Double
    Public Rp2_V As Double
    Public Rb1_V As Double
    Public Rb2_V As Double
    Public Ra1_V As Double
    Public Ra2_V As Double
    Public Rf1_V As Double
    Public Rf2_V As Double
    Public Rm1 As Double
    Public Rm2 As Double
    Public Mmoyen As Double
    Public Fl1 As Double
    Public Fl2 As Double
    Public Fa1 As Double
    Public Fa2 As Double
    Public d_c As Double
    Public alpha_c As Double
    Public alpha_c1 As Double
    Public alpha_c2 As Double
    Public invalpha_c1 As Double
    Public invalpha_c2 As Double
    Public gamma1 As Double
    Public gamma2 As Double
    Public nbdent1_Vmoy As Double
    Public nbdent2_Vmoy As Double
    Public module_n_Vmoy As Double
    Public module_t_Vmoy As Double
    Public dtete1_Vmoy As Double
    Public dtete2_Vmoy As Double
    Public dpied1_Vmoy As Double
    Public dpied2_Vmoy As Double
    Public dprimitif1_Vmoy As Double
    Public dprimitif2_Vmoy As Double
    Public deport1_Vmoy As Double
    Public deport2_Vmoy As Double
    Public dbase1_Vmoy As Double
    Public dbase2_Vmoy As Double
    Public alpha_a1_Vmoy As Double
    Public alpha_a2_Vmoy As Double
    Public invalpha_a1_Vmoy As Double
    Public invalpha_a2_Vmoy As Double
    Public entraxe_min_Vmoy As Double
    Public epsilonA_Vmoy As Double
    Public epsilonB_Vmoy As Double
    Public forceTang_1_2_Vmoy As Double

    'JEU SUPPLEMENTAIRE CALCULE POUR CONTOURNER
    'PROBLEME VIE TRES COURTE EN DENTURE DROITE (conserve 140 jours avant)
    Public GearRatio_u_Vmoy As Double

    'variables necessitant pour tolerance si cas erreur sigmaF0 ou sigmaH0 < contrainte mini
    Public sigmaF0_1_old As Double
    Public sigmaF0_2_old As Double

    'TOLERANCE "WK"
    Public tol_wk1_min As Double
    Public tol_wk2_min As Double
    Public tol_wk3_min As Double
    Public tol_wk1_max As Double
    Public tol_wk2_max As Double
    Public tol_wk3_max As Double

    'variables utiles pour optimisation

    'ecart de tolerance autorise
    Public wkn As Double
    Public wkn1 As Double
    Public wkn2 As Double
    Public wkn3 As Double

    Public wkn1_p As Double
    Public wkn2_p As Double
    Public wkn3_p As Double
    Public wkn1_p_min As Double
    Public wkn2_p_min As Double
    Public wkn3_p_min As Double
    Public wkn1_p_max As Double
    Public wkn2_p_max As Double
    Public wkn3_p_max As Double
    Public wkt1 As Double
    Public wkt2 As Double
    Public wkt3 As Double
    Public wkt_p As Single
    Public wkt1_p As Double
    Public wkt2_p As Double
    Public wkt3_p As Double
    Public wkt1_p_min As Double
    Public wkt2_p_min As Double
    Public wkt3_p_min As Double
    Public wkt1_p_max As Double
    Public wkt2_p_max As Double
    Public wkt3_p_max As Double

    'variables utiles pour optimisation
    Public k1_t As Double
    Public k2_t As Double
    Public k3_t As Double
    Public k_p As Double
    Public k1_p As Double
    Public k2_p As Double
    Public k3_p As Double

    Public Dpige1_t As Double
    Public Dpige2_t As Double
    Public Dpige3_t As Double
    Public Dpige_p As Single
    Public Dpige1_p As Double
    Public Dpige2_p As Double
    Public Dpige3_p As Double
    Public Dcontact_pige1 As Double
    Public Dcontact_pige2 As Double
    Public Dcontact_pige3 As Double
    Public Dcontact_pige1_min As Double
    Public Dcontact_pige2_min As Double
    Public Dcontact_pige3_min As Double
    Public Dcontact_pige1_max As Double
    Public Dcontact_pige2_max As Double
    Public Dcontact_pige3_max As Double

    'cotes de la pige et L1
    Public C1_1 As Double
    Public C1_2 As Double
    Public C1_3 As Double
    Public C1min_1 As Double
    Public C1min_2 As Double
    Public C1min_3 As Double
    Public C1max_2 As Double
    Public C1max_1 As Double
    Public C1max_3 As Double
    Public C2_1 As Double
    Public C2_2 As Double
    Public C2_3 As Double
    Public C2min_1 As Double
    Public C2min_2 As Double
    Public C2min_3 As Double
    Public C2max_1 As Double
    Public C2max_2 As Double
    Public C2max_3 As Double
    Public C4_1 As Double
    Public C4_2 As Double
    Public C4_3 As Double
    Public C4min_1 As Double
    Public C4min_2 As Double
    Public C4min_3 As Double
    Public C4max_1 As Double
    Public C4max_2 As Double
    Public C4max_3 As Double
    Public L1 As Double
    Public L1_1 As Double
    Public L1_2 As Double
    Public L1_3 As Double
    Public L1min_1 As Double
    Public L1min_2 As Double
    Public L1min_3 As Double
    Public L1max_1 As Double
    Public L1max_2 As Double
    Public L1max_3 As Double
    Public dc_1 As Double
    Public dc_2 As Double
    Public dc_3 As Double
    Public dcmin_1 As Double
    Public dcmin_2 As Double
    Public dcmin_3 As Double
    Public dcmax_1 As Double
    Public dcmax_2 As Double
    Public dcmax_3 As Double
    Public C_deport1 As Double
    Public C_deport2 As Double
    Public C_deport3 As Double
    Public C_deport1_min As Double
    Public C_deport2_min As Double
    Public C_deport3_min As Double
    Public C_deport1_max As Double
    Public C_deport2_max As Double
    Public C_deport3_max As Double
    Public invTeta1 As Double
    Public invTeta2 As Double
    Public invTeta3 As Double
    Public invTeta1_min As Double
    Public invTeta2_min As Double
    Public invTeta3_min As Double
    Public invTeta1_max As Double
    Public invTeta2_max As Double
    Public invTeta3_max As Double
    Public teta1_min As Double
    Public teta2_min As Double
    Public teta3_min As Double
    Public teta1_max As Double
    Public teta2_max As Double
    Public teta3_max As Double
    Public tol_sn1_min As Double
    Public tol_sn1_max As Double
    Public C_deport1_vis_min As Double
    Public C_deport1_vis_max As Double
    Public invTeta1_vis_min As Double
    Public invTeta1_vis_max As Double
    Public sn1_p As Double
    Public sn1_p_min As Double
    Public sn1_p_max As Double
    Public st1_p As Double
    Public st1_p_min As Double
    Public st1_p_max As Double

    'FONCTIONS UTILES POUR FRETTAGE ASSEMBLAGE A CHAUD
    Public Fi_TR1 As Double
    Public Fi_TR2 As Double
    Public Fi_TR3 As Double
    Public nbdent1_Etalon As Double
    Public nbdent2_Etalon As Double
    Public nbdent3_Etalon As Double
    Public deport1_Etalon As Double
    Public deport2_Etalon As Double
    Public deport3_Etalon As Double
    Public st1_Etalon As Double
    Public st2_Etalon As Double
    Public st3_Etalon As Double
    Public sn_moy_TR1 As Double
    Public sn_moy_TR2 As Double
    Public sn_moy_TR3 As Double
    Public deport_moy_TR1 As Double
    Public deport_moy_TR2 As Double
    Public deport_moy_TR3 As Double
    Public invalpha_w_TR1 As Double
    Public invalpha_w_TR2 As Double
    Public invalpha_w_TR3 As Double
    Public alpha_w_TR1 As Double
    Public alpha_w_TR2 As Double
    Public alpha_w_TR3 As Double
    Public entraxe_TR1_min As Double
    Public entraxe_TR2_min As Double
    Public entraxe_TR3_min As Double
    Public dPrimFonct_TR1 As Double
    Public dPrimFonct_TR2 As Double
    Public dPrimFonct_TR3 As Double
    Public IT_sn_TR1 As Double
    Public IT_sn_TR2 As Double
    Public IT_sn_TR3 As Double
    Public IT_Tswt_TR1 As Double
    Public IT_Tswt_TR2 As Double
    Public IT_Tswt_TR3 As Double
    Public tol_wk_min_TR1 As Double
    Public tol_wk_min_TR2 As Double
    Public tol_wk_min_TR3 As Double
    Public tol_wk_max_TR1 As Double
    Public tol_wk_max_TR2 As Double
    Public tol_wk_max_TR3 As Double
    Public TR1_moy As Double
    Public TR2_moy As Double
    Public TR3_moy As Double
    Public TR1_max As Double
    Public TR2_max As Double
    Public TR3_max As Double
    Public TR1_min As Double
    Public TR2_min As Double
    Public TR3_min As Double
    Public Pt_fpT1 As Double
    Public Pt_fpT2 As Double
    Public Pt_fpT3 As Double
    Public Gd_FpT1 As Double
    Public Gd_FpT2 As Double
    Public Gd_FpT3 As Double
    Public fHalphaT1 As Double
    Public fHalphaT2 As Double
    Public fHalphaT3 As Double
    Public ffalphaT1 As Double
    Public ffalphaT2 As Double
    Public ffalphaT3 As Double
    Public FalphaT1 As Double
    Public FalphaT2 As Double
    Public FalphaT3 As Double
    Public fHbetaT1 As Double
    Public fHbetaT2 As Double
    Public fHbetaT3 As Double
    Public ffbetaT1 As Double
    Public ffbetaT2 As Double
    Public ffbetaT3 As Double
    Public FbetaT1 As Double
    Public FbetaT2 As Double
    Public FbetaT3 As Double
    Public Gd_Fi1 As Double
    Public Gd_Fi2 As Double
    Public Gd_Fi3 As Double
    Public Pt_fi1 As Double
    Public Pt_fi2 As Double
    Public Pt_fi3 As Double
    Public FrT1 As Double
    Public FrT2 As Double
    Public FrT3 As Double

    'qualite ISO 1328;  etat de jante pour calcul ondulation
    'qualite 5 par defaut
    'module moyen necessaire a iso 1328
    Public mn_moyen_ISO1328 As Double
    Public d1_moyen_ISO1328 As Double
    Public d2_moyen_ISO1328 As Double
    Public d3_moyen_ISO1328 As Double

    Public Y_df As Single
    Public X_df As Single
    Public Y_df_rf As Single
    Public X_df_rf As Single
    Public longptdev As Single
    Public longpied As Single
    Public longcenrt As Single
    Public longacttete As Single

    'incrementation et variable temporaire pour dteteautorise
    Public X1_temp As Double
    Public X2_temp As Double
    Public X1_min As Double
    Public X1_max As Double
    Public X2_min As Double
    Public X2_max As Double
    Public increment_X As Double
    'variables utiles pour optimisation
    Public gs1_max As Double
    Public gs2_max As Double

    Public interf_taillage1 As Double
    Public interf_taillage2 As Double
    Public jeu_entraxe_tmp As Double
    Public epsilonG_min As Double
    Public X As Double
    Public b_decoupe_fil1 As Double
    Public b_decoupe_fil2 As Double
    Public b_decoupe_fil3 As Double

    'angle et decalage entre profil haut et profil bas d'un element de contact
    Public decalage_entre_profils_haut_bas As Double
    Public decalage_entre_profils_haut_bas1 As Double
    Public decalage_entre_profils_haut_bas2 As Double
    Public decalage_entre_profils_haut_bas3 As Double
    Public angle_entre_profils_haut_bas As Double
    Public angle_entre_profils_haut_bas1 As Double
    Public angle_entre_profils_haut_bas2 As Double
    Public angle_entre_profils_haut_bas3 As Double
    Public defaut_rayon1 As Double
    Public defaut_rayon2 As Double
    Public defaut_rayon3 As Double

    'data de defaut de division pour NF L107 et VDI 2104-94
    Public defaut_tangentiel_da1 As Double
    Public defaut_tangentiel_da2 As Double
    Public defaut_tangentiel_da3 As Double
    Public defaut_tangentiel_d1 As Double
    Public defaut_tangentiel_d2 As Double
    Public defaut_tangentiel_d3 As Double
    Public defaut_tangentiel_df1 As Double
    Public defaut_tangentiel_df2 As Double
    Public defaut_tangentiel_df3 As Double
    Public alpha_defaut_da1 As Double
    Public alpha_defaut_da2 As Double
    Public alpha_defaut_da3 As Double
    Public alpha_defaut_df1 As Double
    Public alpha_defaut_df2 As Double
    Public alpha_defaut_df3 As Double

    'les types de matériaux
    Public matiere1 As String
    Public matiere2 As String
    Public matiere3 As String

    'les températures
    Public temp_min As Double
    Public temp_max As Double

    Public deltaT_min As Double
    Public deltaT_max As Double
    Public deltaT_amb As Double

    '=================================================================
    'les coefficients de dilatation
    Public dilatation_0 As Double
    Public dilatation_1 As Double
    Public dilatation_2 As Double
    Public dilatation_3 As Double
    '=================================================================
    'les coefficients de reprise d'humidite
    'a RH 50%
    Public reprise_humidite_0_RH50 As Double
    Public reprise_humidite_1_RH50 As Double
    Public reprise_humidite_2_RH50 As Double
    Public reprise_humidite_3_RH50 As Double
    'a RH 100%
    Public reprise_humidite_0_RH100 As Double
    Public reprise_humidite_1_RH100 As Double
    Public reprise_humidite_2_RH100 As Double
    Public reprise_humidite_3_RH100 As Double

    '=================================================================
    'les expansions
    Public expansion_0_RH0 As Double
    Public expansion_1_RH0 As Double
    Public expansion_2_RH0 As Double
    Public expansion_3_RH0 As Double
    Public expansion_0_RH50 As Double
    Public expansion_1_RH50 As Double
    Public expansion_2_RH50 As Double
    Public expansion_3_RH50 As Double
    Public expansion_0_RH100 As Double
    Public expansion_1_RH100 As Double
    Public expansion_2_RH100 As Double
    Public expansion_3_RH100 As Double

    'les coefficients d'evolution de la resistance
    Public f_evolution0 As Double
    Public f_evolution1 As Double
    Public f_evolution2 As Double
    Public f_evolution3 As Double
    Public f_evolution4 As Double
    Public f_evolution5 As Double

    Public f_evolution0_T20_RH0 As Double
    Public f_evolution1_T20_RH0 As Double
    Public f_evolution2_T20_RH0 As Double
    Public f_evolution3_T20_RH0 As Double
    Public f_evolution4_T20_RH0 As Double
    Public f_evolution5_T20_RH0 As Double
    Public f_evolution0_T20_RH50 As Double
    Public f_evolution1_T20_RH50 As Double
    Public f_evolution2_T20_RH50 As Double
    Public f_evolution3_T20_RH50 As Double
    Public f_evolution4_T20_RH50 As Double
    Public f_evolution5_T20_RH50 As Double
    Public f_evolution0_T20_RH100 As Double
    Public f_evolution1_T20_RH100 As Double
    Public f_evolution2_T20_RH100 As Double
    Public f_evolution3_T20_RH100 As Double
    Public f_evolution4_T20_RH100 As Double
    Public f_evolution5_T20_RH100 As Double

    Public f_evolution0_Tmin_RH0 As Double
    Public f_evolution1_Tmin_RH0 As Double
    Public f_evolution2_Tmin_RH0 As Double
    Public f_evolution3_Tmin_RH0 As Double
    Public f_evolution4_Tmin_RH0 As Double
    Public f_evolution5_Tmin_RH0 As Double
    Public f_evolution0_Tmin_RH50 As Double
    Public f_evolution1_Tmin_RH50 As Double
    Public f_evolution2_Tmin_RH50 As Double
    Public f_evolution3_Tmin_RH50 As Double
    Public f_evolution4_Tmin_RH50 As Double
    Public f_evolution5_Tmin_RH50 As Double
    Public f_evolution0_Tmin_RH100 As Double
    Public f_evolution1_Tmin_RH100 As Double
    Public f_evolution2_Tmin_RH100 As Double
    Public f_evolution3_Tmin_RH100 As Double
    Public f_evolution4_Tmin_RH100 As Double
    Public f_evolution5_Tmin_RH100 As Double

    Public f_evolution0_Tmax_RH0 As Double
    Public f_evolution1_Tmax_RH0 As Double
    Public f_evolution2_Tmax_RH0 As Double
    Public f_evolution3_Tmax_RH0 As Double
    Public f_evolution4_Tmax_RH0 As Double
    Public f_evolution5_Tmax_RH0 As Double
    Public f_evolution0_Tmax_RH50 As Double
    Public f_evolution1_Tmax_RH50 As Double
    Public f_evolution2_Tmax_RH50 As Double
    Public f_evolution3_Tmax_RH50 As Double
    Public f_evolution4_Tmax_RH50 As Double
    Public f_evolution5_Tmax_RH50 As Double
    Public f_evolution0_Tmax_RH100 As Double
    Public f_evolution1_Tmax_RH100 As Double
    Public f_evolution2_Tmax_RH100 As Double
    Public f_evolution3_Tmax_RH100 As Double
    Public f_evolution4_Tmax_RH100 As Double
    Public f_evolution5_Tmax_RH100 As Double

    'variables utiles pour calcul VDI 2007
    Public VDI_teta_0 As Double
    Public VDI_phi_dyn As Double
    Public VDI_teta_FuB1 As Double
    Public VDI_teta_FuB2 As Double
    Public VDI_teta_Fla1 As Double
    Public VDI_teta_Fla2 As Double
    Public VDI_Hv As Double
    Public VDI_kteta_FuB As Double
    Public VDI_kteta_Fla As Double
    Public VDI_RlambdaG As Double
    Public VDI_Ag As Double
    Public VDI_ED As Double
    Public VDI_epsilon1 As Double
    Public VDI_epsilon2 As Double

    'variables utiles pour calcul facteur de forme Yf NF L06-011
    '1° passage Ecd
    Public R_NF As Double
    '2° passage Ecd
    Public H_NF As Double
    'aprés corrections
    Public v_NF As Double
    Public Y_NF As Double
    Public Y1_NF As Double
    Public Y2_NF As Double
    '3° retour iteratif
    Public TMP1
    'variables utiles au calcul de l'angle de de noyau alphaFen utiles pour YF ISO et DR
    '1° pour engrenage n° 1
    Public YF_1_ISO As Double
    Public YF_2_ISO As Double
    Public YF_2_ISO_epi As Double
    Public YF_3_ISO As Double
    Public YF_1_DR As Double
    Public YF_2_DR As Double
    Public YF_2_DR_epi As Double
    Public YF_3_DR As Double
    Public YFa_1_NF As Double   'facteur de forme
    Public YFa_2_NF As Double
    Public YFa_1_VDI As Double
    Public YFa_2_VDI As Double
    Public hFa_1_NF As Double   'bras de levier
    Public hFa_2_NF As Double
    Public hFe_1_ISO As Double   'bras de levier
    Public hFe_2_ISO As Double
    Public hFe_2_ISO_epi As Double
    Public hFe_3_ISO As Double
    Public hFe_1_DR As Double   'bras de levier
    Public hFe_2_DR As Double
    Public hFe_2_DR_epi As Double
    Public hFe_3_DR As Double
    Public SFn_1_NF As Double 'demi corde
    Public SFn_2_NF As Double
    Public SFn_1_ISO As Double 'demi corde
    Public SFn_2_ISO As Double
    Public SFn_3_ISO As Double
    Public SFn_1_DR As Double 'demi corde
    Public SFn_2_DR As Double
    Public SFn_3_DR As Double
    Public alpha_F1_NF As Double
    Public alpha_F2_NF As Double
    'Fillet radius
    '1° pour engrenage n° 1
    Public alpha_Fen1_ISO As Double
    Public alpha_Fen2_ISO As Double
    Public alpha_Fen2_ISO_epi As Double
    Public alpha_Fen3_ISO_epi As Double
    'tool datum line
    '1° pour engrenage n° 1
    Public hfP_1_ISO As Double
    Public hfP_2_ISO As Double
    Public hfP_3_ISO As Double
    Public E1_ISO As Double 'distance pied de cremaillere outil a jante en front outil
    Public E2_ISO As Double
    Public E3_ISO As Double
    Public G1_ISO As Double 'distance pied de cremaillere outil a point de tangence de raccordement
    Public G2_ISO As Double
    Public G3_ISO As Double
    Public H1_ISO As Double 'distance pied de cremaillere outil a point de tangence cremaillere outil
    Public H2_ISO As Double
    Public H3_ISO As Double
    Public teta1_ISO As Double
    Public teta2_ISO As Double
    Public teta3_ISO As Double
    '1° pour engrenage n° 1
    Public hfP_1_DR As Double
    Public hfP_2_DR As Double
    Public E1_DR As Double 'distance pied de cremaillere outil a jante en front outil
    Public E2_DR As Double
    Public G1_DR As Double 'distance fictive pied de cremaillere outil a point de tangence picots
    Public G2_DR As Double
    Public H1_DR As Double 'distance fictive de reference cremaillere outil a point de tangence picots
    Public H2_DR As Double
    Public teta1_DR As Double
    Public teta2_DR As Double
    Public den1_ISO As Double 'denominateur L modif autour du point tangence droite noyau/racordement
    Public den2_ISO As Double
    Public den2_ISO_epi As Double
    Public den3_ISO As Double
    Public rhoFpv_1_ISO As Double 'rayon raccordement de pied cremaillere virtuelle de taillage
    Public rhoFpv_2_ISO As Double
    Public rhoFpv_3_ISO As Double
    Public rhoF_1_ISO As Double 'rayon raccordement d'outil pigeon
    Public rhoF_2_ISO As Double
    Public rhoF_3_ISO As Double
    Public rhoF_1_DR As Double 'rayon raccordement d'outil pigeon
    Public rhoF_2_DR As Double
    Public rf1_DR As Double 'rayon raccordement d'outil pigeon
    Public rf2_DR As Double
    Public rhoF_1 As Double 'rayon raccordement d'outil pigeon
    Public rhoF_2 As Double
    Public rhoF_3 As Double
    'outil de taillage  pour module "module de taillage" ISO 53? et 54? dent
    Public x_outil_taillage_inter As Double
    Public Z_outil_taillage_inter As Double
    'appliquer a la cas dent normal exterieur de cremallaire d'outil
    Public alpha_en1_ISO As Double
    Public alpha_en2_ISO As Double
    Public alpha_en3_ISO As Double

    'section parameter of root NFL03-030 method
    '1° pour engrenage n° 1
    Public gamma_e1_ISO As Double
    Public gamma_e2_ISO As Double
    Public gamma_e2_ISO_epi As Double
    Public gamma_e3_ISO As Double


    'variables utiles au calcul du facteur de concentration de contrainte YS
    '1° pour engrenage n° 1
    Public YS_1_ISO As Double
    Public YS_2_ISO As Double
    Public YS_2_ISO_epi As Double
    Public YS_3_ISO As Double
    Public YSa_1_NF As Double   'facteur de forme
    Public YSa_2_NF As Double
    Public YSa_1_VDI As Double   'facteur de forme
    Public YSa_2_VDI As Double
    Public YSa_1_DR As Double
    Public YSa_2_DR As Double
    Public YSa_2_DR_epi As Double
    Public YSa_3_DR As Double

    'variables utiles au calcul du facteur de conduite Yepsilon
    Public Yepsilon_NF As Double
    Public Yepsilon_VDI As Double

    'variables utiles au calcul du facteur d'inclinaison Ybeta
    Public Ybeta As Double
    Public Ybeta_epi As Double
    'ici ajustement calcul facteur Ybeta ISO
    Public Ybeta_ISO As Double
    Public Ybeta_ISO_epi As Double
    Public Ybeta_NF As Double
    Public Ybeta_epi_NF As Double
    Public Ybeta_VDI As Double
    Public Ybeta_epi_VDI As Double

    'epaisseur du voile et de la jante
    '1° pour engrenage n° 1
    Public ep_jante1 As Double
    Public ep_jante2 As Double
    Public ep_jante3 As Double

    'variables utiles au calcul du facteur de structure
    '1° pour engrenage n° 1
    Public YB_1_ISO As Double
    Public YB_2_ISO As Double
    Public YB_3_ISO As Double

    'variables utiles au calcul du facteur dynamique
    Public YDT_ISO As Double

    'variables contact
    Public vitTangentielle As Double
    Public vitTangentielle1 As Double
    Public vitTangentielle2 As Double
    Public k1 As Double
    Public k2 As Double
    Public k3 As Double

    'variables pression
    Public Zepsilon As Double
    Public Zepsilon_epi As Double
    Public Zepsilon_VDI As Double
    Public Zbeta As Double
    Public Zbeta_VDI As Double
    Public ZH As Double
    Public ZH_epi As Double
    Public ZH_VDI As Double
    'variables utiles au calcul du facteur d'elasticité
    'variables utiles au calcul du coeff. de poisson Cpoisson
    Public Cpoisson1 As Double
    Public Cpoisson2 As Double
    Public Cpoisson3 As Double
    Public ZE As Double
    Public ZE_epi As Double
    Public ZE_VDI As Double

    'variables parametrant les contraintes admissibles ISO, NF, DR
    Public sigmaF0_1_NF As Double
    Public sigmaF0_2_NF As Double
    Public sigmaF0_2epi_NF As Double
    Public sigmaF0_3epi_NF As Double
    'ISO
    Public sigmaF0_1_ISO As Double
    Public sigmaF0_2_ISO As Double
    Public sigmaF0_2epi_ISO As Double
    Public sigmaF0_3epi_ISO As Double
    Public sigmaF0_1_DR As Double
    Public sigmaF0_2_DR As Double
    Public sigmaF0_2epi_DR As Double
    Public sigmaF0_3epi_DR As Double
    Public sigmaF0_1_VDI As Double
    Public sigmaF0_2_VDI As Double
    Public sigmaH0_NF_ISO As Double
    Public sigmaH0_NF_ISO_epi As Double
    Public sigmaH0_VDI As Double

    'variables utiles au calcul de la contrainte de contact VDI
    Public valeur_beta As Double
    Public Phi As Double
    Public lambda_VDI As Double
    Public usure_Wm1_VDI As Double
    Public usure_Wm2_VDI As Double
    Public kw_VDI As Double
    Public VDI_lFf1 As Double
    Public VDI_lFf2 As Double
    Public Kz_VDI As Double
    Public bm_VDI As Double
    Public Vgs_VDI As Double
    Public Ka_VDI As Double
    Public contrainteC_VDI As Double
    Public b_max_VDI As Double

    'variables utiles au calcul de la contrainte de flexion VDI
    Public dx0_VDI As Double
    Public alpha_x0t_VDI As Double
    Public invalpha_x0t_VDI As Double
    Public Sda1_VDI As Double
    Public At_VDI As Double
    Public Y_epsilon_VDI As Double
    Public sigma_C1 As Double
    Public contrainte_tho_F_VDI As Double
    Public contrainte_tho_F_DR As Double

    'variables au calcul de la contrainte de contact hydrodynamique Sigma‚-Hm
    Public sigmaHm_VDI As Double

    'variables utiles au calcul de facteur d'usure VDI
    Public Rho_z_VDI As Double 'rayon relatif moyen
    Public Fn_VDI As Double 'profondeur
    Public Zepsilon_S_VDI As Double 'facteur de conduite d'usure
    Public Zf_VDI As Double 'facteur de tribologie d'usure
    Public Rho_n1_VDI As Double
    Public Rho_n2_VDI As Double
    Public Rho_n_VDI As Double 'rayon relatif normal
    Public Phi_VDI As Double 'facteur de geometrie rugoso dynamique
    Public V_VDI As Double 'vitesse moyenne
    Public n_VDI As Double 'vitesse
    Public E_VDI As Double 'equivalent module
    Public ah_VDI As Double
    Public bh_VDI As Double

    'puissance transmise
    Public puissance As Double

    'modules young/ traitements matériaux
    '1° pour engrenage n° 1
    Public modElast1 As Double
    Public modElast2 As Double
    Public modElast3 As Double
    'force tangentielle
    Public forceTang_1_2 As Double
    Public forceTang_2_3 As Double
    'duree de vie espérée
    Public duree_vie As Double
    'nombre d'engrenement par rotation continue
    'premiere roue
    Public nb_eng_contact1 As Double
    'deuxieme roue
    Public nb_eng_contact2 As Double
    'rapport moyen de glissement ou d'engrenement continue
    Public phi_dyn As Double
    'coefficient moyen de frottement
    Public mu_dyn As Double
    'rayons moyens de contact
    Public Rmoyen1 As Double
    Public Rmoyen2 As Double
    'jeu de brassage pour calcul liaison jeteur liquide
    '1° pour engrenage n° 1
    '2° pour engrenage n° 2
    Public p1 As Double
    Public p2 As Double
    Public p3 As Double
    Public p4 As Double
    Public p5 As Double
    Public p6 As Double

    'variables utiles au calcul de tolerance vis
    Public quotientD As Double 'quotient du calcul de l'hygrothermique vis
    Public LgTailleeMinVis As Double
    Public vitGlissementVis As Double
    Public L_1 As Double
    Public b2_min As Double
    Public gamma As Double
    Public lamda As Double
    Public lamda1 As Double
    Public fj As Double
    Public Lg As Double
    Public nb_dents_t_cisaille_vis As Double
    Public nb_dents_t_cisaille_roue As Double
    Public khi As Double
    Public b_total As Double
    Public b2_total As Double
    Public sigma_H_vis As Double
    Public Khi1 As Double
    Public ep_moy_s As Double
    Public ep_moy_s2 As Double
    Public surface_cisaillee2 As Double
    Public nbX As Double

    'TOLERANCE	DE	LA	QUALITE	ISO	1328-1990
    Public calcul_tolerance_train_epi As Integer
    'Choix	de	classe	de	qualite
    '1° pour engrenage n° 1
    Public qualite As Integer
    Public qualite1 As Integer
    Public qualite2 As Integer
    Public qualite3 As Integer

    'ecart TOL_sn supplementaire
    Public tol_sn1_mini As Double
    Public tol_sn2_mini As Double
    Public tol_sn1_maxi As Double
    Public tol_sn2_maxi As Double

    'TOL_Wk supplementaire
    Public tol_wk1_mini As Double
    Public tol_wk2_mini As Double
    Public tol_wk3_mini As Double
    Public tol_wk1_maxi As Double
    Public tol_wk2_maxi As Double
    Public tol_wk3_maxi As Double

    'Tolerances supplementaires
    'TOL_da supplementaire
    Public tol_da1_mini As Double
    Public tol_da2_mini As Double
    Public tol_da3_mini As Double
    Public tol_da1_maxi As Double
    Public tol_da2_maxi As Double
    Public tol_da3_maxi As Double

    'TOL_df supplementaire
    Public tol_df1_mini As Double
    Public tol_df2_mini As Double
    Public tol_df3_mini As Double
    Public tol_df1_maxi As Double
    Public tol_df2_maxi As Double
    Public tol_df3_maxi As Double

    'TOL_a1 supplementaire
    Public tol_a1_mini As Double
    Public tol_a1_maxi As Double

    'Rugosite jante de serrage
    Public tol_Fi1 As Double 'pignon1/arbre2
    Public tol_Fi2 As Double 'roue2/arbre2
    Public tol_Fi3 As Double 'pignon3/arbre2

    'Tolerance ecart de paliers d'axe des engrenages
    Public tol_d_axe1_mini As Double
    Public tol_d_axe2_mini As Double
    Public tol_d_axe3_mini As Double
    Public tol_d_axe1_maxi As Double
    Public tol_d_axe2_maxi As Double
    Public tol_d_axe3_maxi As Double
    Public tol_d_ales1_mini As Double
    Public tol_d_ales2_mini As Double
    Public tol_d_ales3_mini As Double
    Public tol_d_ales1_maxi As Double
    Public tol_d_ales2_maxi As Double
    Public tol_d_ales3_maxi As Double
    Public d_axe1 As Double
    Public d_axe2 As Double
    Public d_axe3 As Double
    Public d_axe1_moyen As Double
    Public d_axe2_moyen As Double
    Public d_axe3_moyen As Double
    Public d_ales1 As Double
    Public d_ales2 As Double
    Public d_ales3 As Double
    Public d_ales1_moyen As Double
    Public d_ales2_moyen As Double
    Public d_ales3_moyen As Double

    'JEU	D‚ENTRAXE
    Public jeu_palier_1 As Double
    Public jeu_palier_2 As Double
    Public jeu_palier1 As Double
    Public jeu_palier2 As Double
    Public jeu_palier3 As Double
    Public jeu_paliers1_2_moyen As Double
    Public jeu_paliers2_3_moyen As Double
    Public decalage_axes1_2 As Double
    Public decalage_axes2_3 As Double

    'TOLERANCES COTES A CONTROLER SANS ARRONDIS SUR 100%
    Public module_n_org As Double
    Public sn1_org As Double
    Public sn2_org As Double
    Public sn3_org As Double
    Public sn1_moy As Double
    Public sn2_moy As Double
    Public sn1_min As Double
    Public sn2_min As Double
    Public sn1_max As Double
    Public sn2_max As Double
    Public wkn1_org As Double
    Public wkn2_org As Double
    Public wkn3_org As Double
    Public wkn1_moy As Double
    Public wkn2_moy As Double
    Public wkn3_moy As Double
    Public wkn1_min As Double
    Public wkn2_min As Double
    Public wkn3_min As Double
    Public wkn1_max As Double
    Public wkn2_max As Double
    Public wkn3_max As Double
    Public kt1_org As Double
    Public kt2_org As Double
    Public kt3_org As Double
    Public coef_rep_st_org As Double
    Public coef_rep_st_moyen As Double
    Public coef_rep_st_min As Double
    Public coef_rep_st_max As Double
    Public deport1_org As Double
    Public deport2_org As Double
    Public deport3_org As Double
    Public deport_moy As Double
    Public deport1_moyen As Double
    Public deport2_moyen As Double
    Public deport3_moyen As Double
    Public deport_min As Double
    Public deport1_min As Double
    Public deport2_min As Double
    Public deport3_min As Double
    Public deport_max As Double
    Public deport1_max As Double
    Public deport2_max As Double
    Public deport3_max As Double
    Public dtete1_org As Double
    Public dtete2_org As Double
    Public dtete3_org As Double
    Public dtete_moy As Double
    Public dtete1_moyen As Double
    Public dtete2_moyen As Double
    Public dtete3_moyen As Double
    Public dtete_min As Double
    Public dtete1_min As Double
    Public dtete2_min As Double
    Public dtete3_min As Double
    Public dtete_max As Double
    Public dtete1_max As Double
    Public dtete2_max As Double
    Public dtete3_max As Double
    Public dpied1_org As Double
    Public dpied2_org As Double
    Public dpied3_org As Double
    Public dpied_moy As Double
    Public dpied1_moyen As Double
    Public dpied2_moyen As Double
    Public dpied3_moyen As Double
    Public dpied_min As Double
    Public dpied1_min As Double
    Public dpied2_min As Double
    Public dpied3_min As Double
    Public dpied_max As Double
    Public dpied1_max As Double
    Public dpied2_max As Double
    Public dpied3_max As Double
    Public entraxe_w_org As Double
    Public entraxe_w_moyen As Double
    Public entraxe_w_couronne_moyen As Double
    Public entraxe_w_min As Double
    Public entraxe_w_couronne_min As Double
    Public entraxe_w_max As Double
    Public entraxe_w_couronne_max As Double

    'INTERFERENCES ENTRE TOLERANCES ECOULEMENT
    'L'ENSEMBLE DES INTERFERENCES NECESSITENT L'AJOUT DE CES ECARTS DE TOLERANCE
    'Les tolerances d'engrenages sont les verifications a appliquer
    'chez le constructeur sur les engrenages montes aprés rodage.
    'les tolerances d'axes d'engrenages sont celles definis a la conception.
    'Par contre l'estimation des ecarts limites de definition des jeux d'entraxe
    'necessite calculs et corrections des cotes lies au definitions des tolerances d'engrenages.
    'ces Variations sont cumulees  a l'ecart admissible en entraxe.
    Public IT_axe1 As Double
    Public IT_axe2 As Double
    Public IT_axe3 As Double
    Public IT_ales1 As Double
    Public IT_ales2 As Double
    Public IT_ales3 As Double
    Public IT_deport1 As Double
    Public IT_deport2 As Double
    Public IT_deport3 As Double
    Public IT_dtete1 As Double
    Public IT_dtete2 As Double
    Public IT_dtete3 As Double
    Public IT_dpied1 As Double
    Public IT_dpied2 As Double
    Public IT_dpied3 As Double
    Public IT_a1 As Double
    Public IT_Fi1 As Double
    Public IT_Fi2 As Double
    Public IT_Fi3 As Double
    Public IT_sn1 As Double

    'JEU	MINIMUM	DU	VOLUME	LIE
    'A	L'HYPOTHESE	DE FONCTIONNEMENT EN adherence
    'dans	le	cas	Ou	les	surfaces	actives	sont	en	developpante
    Public K_deport1_jb As Double
    Public K_deport2_jb As Double
    Public K_deport3_jb As Double
    Public K_sn1_jb As Double

    '1°	INTERFERENCE	POUR	DEFINITION
    'DU	JEU	DE	FONCTIONNEMENT	MINIMUM:
    '1.1)	Pour	engrenage	epicycloidal	(composé	ou	non)
    Public K_dtete1_epsA As Double
    Public K_dtete2_epsA As Double
    Public K_dtete3_epsA As Double
    Public K_dtete1_epsG As Double
    Public K_dtete2_epsG As Double
    Public K_dtete3_epsG As Double

    '1.2)	Pour	engrenage	simple	a	axe	fixes
    Public K_dtete1_jfd1 As Double 'pignon menant
    Public K_dtete2_jfd1 As Double 'roue menée
    Public K_dtete3_jfd1 As Double
    Public K_dtete1_jfd2 As Double 'roues folle rapid??
    Public K_dtete2_jfd2 As Double
    Public K_dtete3_jfd2 As Double

    '1.3)	Pour	engrenage	simple	a	axe	exterieur
    Public K_dtete1_jrap2 As Double 'pignon menant
    Public K_dtete2_jrap2 As Double 'roue menée
    Public K_dtete2_jrap1 As Double
    Public K_dtete3_jrap1 As Double
    Public K_dtete1_gs2 As Double 'pignon menant
    Public K_dtete2_gs2 As Double 'roue menée
    Public K_dtete2_gs1 As Double
    Public K_dtete3_gs1 As Double
    Public K_dtete1_AI As Double 'pignon menant
    Public K_dtete2_AI As Double 'roue menée
    Public K_dtete3_AI As Double
    Public K_dtete1_IB As Double 'pignon menant
    Public K_dtete2_IB As Double 'roue menée
    Public K_dtete3_IB As Double
    Public K_dtete1_IT1 As Double 'pignon menant
    Public K_dtete2_IT1 As Double 'roue menée
    Public K_dtete3_IT1 As Double
    Public K_dtete1_IT2 As Double 'pignon menant
    Public K_dtete2_IT2 As Double 'roue menée
    Public K_dtete3_IT2 As Double
    Public K_dtete1_O2T1 As Double 'pignon menant
    Public K_dtete2_O2T1 As Double 'roue menée

    '2°	INTERFERENCE	POUR	DEFINITION
    'DU	JEU	DE	FONCTIONNEMENT	MAXIMUM:
    '2.1)	Pour	engrenage	simple	a	axe	fixes
    Public K_dpied1_jfd1 As Double
    Public K_dpied2_jfd1 As Double 'roue menée
    Public K_dpied1_jrap1 As Double 'pignon menant
    Public K_dpied2_jrap1 As Double
    Public K_dpied2_jfd2 As Double
    Public K_dpied3_jfd2 As Double
    Public K_dpied2_jrap2 As Double
    Public K_dpied3_jrap2 As Double

    '3°	INTERFERENCE	POUR	DEFINITION
    'JEU	MOYEN	DE	FONCTIONNEMENT:	ETUDE	LA	SYMETRIQUE
    'entraxe

    'a)	linearite	sur	les	cotes de man/hele
    '	 solutions	extremes	les	plus	defavorables
    'Pour	engrenage	epicycloidal	(composé	ou	non)
    Public K_a1_epsA As Double
    Public K_Fi1_epsA As Double
    Public K_Fi2_epsA As Double
    Public K_Fi3_epsA As Double
    Public K_axe1_epsA As Double
    Public K_axe2_epsA As Double
    Public K_axe3_epsA As Double
    Public K_ales1_epsA As Double
    Public K_ales2_epsA As Double
    Public K_ales3_epsA As Double
    Public K_jeu_palier1_epsA As Double
    Public K_jeu_palier2_epsA As Double
    Public K_jeu_palier3_epsA As Double

    Public K_a1_epsG As Double
    Public K_Fi1_epsG As Double
    Public K_Fi2_epsG As Double
    Public K_Fi3_epsG As Double
    Public K_axe1_epsG As Double
    Public K_axe2_epsG As Double
    Public K_axe3_epsG As Double
    Public K_ales1_epsG As Double
    Public K_ales2_epsG As Double
    Public K_ales3_epsG As Double
    Public K_jeu_palier1_epsG As Double
    Public K_jeu_palier2_epsG As Double
    Public K_jeu_palier3_epsG As Double

    '3.1)	Pour	engrenage	simple	a	axe	fixes
    Public K_a1_jfd1 As Double
    Public K_Fi1_jfd1 As Double
    Public K_Fi2_jfd1 As Double
    Public K_Fi3_jfd1 As Double
    Public K_axe1_jfd1 As Double
    Public K_axe2_jfd1 As Double
    Public K_axe3_jfd1 As Double
    Public K_ales1_jfd1 As Double
    Public K_ales2_jfd1 As Double
    Public K_ales3_jfd1 As Double
    Public K_jeu_palier1_jfd1 As Double
    Public K_jeu_palier2_jfd1 As Double
    Public K_jeu_palier3_jfd1 As Double

    Public K_a1_jfd2 As Double
    Public K_Fi1_jfd2 As Double
    Public K_Fi2_jfd2 As Double
    Public K_Fi3_jfd2 As Double
    Public K_axe1_jfd2 As Double
    Public K_axe2_jfd2 As Double
    Public K_axe3_jfd2 As Double
    Public K_ales1_jfd2 As Double
    Public K_ales2_jfd2 As Double
    Public K_ales3_jfd2 As Double
    Public K_jeu_palier1_jfd2 As Double
    Public K_jeu_palier2_jfd2 As Double
    Public K_jeu_palier3_jfd2 As Double

    Public K_a1_jb As Double
    Public K_Fi1_jb As Double
    Public K_Fi2_jb As Double
    Public K_Fi3_jb As Double
    Public K_axe1_jb As Double
    Public K_axe2_jb As Double
    Public K_axe3_jb As Double
    Public K_ales1_jb As Double
    Public K_ales2_jb As Double
    Public K_ales3_jb As Double
    Public K_jeu_palier1_jb As Double
    Public K_jeu_palier2_jb As Double
    Public K_jeu_palier3_jb As Double

    Public K_a1_jrap1 As Double '3.2)	Pour	engrenage	simple	a	axe	exterieur
    Public K_Fi1_jrap1 As Double
    Public K_Fi2_jrap1 As Double
    Public K_Fi3_jrap1 As Double
    Public K_axe1_jrap1 As Double
    Public K_axe2_jrap1 As Double
    Public K_axe3_jrap1 As Double
    Public K_ales1_jrap1 As Double
    Public K_ales2_jrap1 As Double
    Public K_ales3_jrap1 As Double
    Public K_jeu_palier1_jrap1 As Double
    Public K_jeu_palier2_jrap1 As Double
    Public K_jeu_palier3_jrap1 As Double

    Public K_a1_jrap2 As Double
    Public K_Fi1_jrap2 As Double
    Public K_Fi2_jrap2 As Double
    Public K_Fi3_jrap2 As Double
    Public K_axe1_jrap2 As Double
    Public K_axe2_jrap2 As Double
    Public K_axe3_jrap2 As Double
    Public K_ales1_jrap2 As Double
    Public K_ales2_jrap2 As Double
    Public K_ales3_jrap2 As Double
    Public K_jeu_palier1_jrap2 As Double
    Public K_jeu_palier2_jrap2 As Double
    Public K_jeu_palier3_jrap2 As Double


    Public K_a1_gs1 As Double
    Public K_Fi1_gs1 As Double
    Public K_Fi2_gs1 As Double
    Public K_Fi3_gs1 As Double
    Public K_axe1_gs1 As Double
    Public K_axe2_gs1 As Double
    Public K_axe3_gs1 As Double
    Public K_ales1_gs1 As Double
    Public K_ales2_gs1 As Double
    Public K_ales3_gs1 As Double
    Public K_jeu_palier1_gs1 As Double
    Public K_jeu_palier2_gs1 As Double
    Public K_jeu_palier3_gs1 As Double

    Public K_a1_gs2 As Double
    Public K_Fi1_gs2 As Double
    Public K_Fi2_gs2 As Double
    Public K_Fi3_gs2 As Double
    Public K_axe1_gs2 As Double
    Public K_axe2_gs2 As Double
    Public K_axe3_gs2 As Double
    Public K_ales1_gs2 As Double
    Public K_ales2_gs2 As Double
    Public K_ales3_gs2 As Double
    Public K_jeu_palier1_gs2 As Double
    Public K_jeu_palier2_gs2 As Double
    Public K_jeu_palier3_gs2 As Double

    Public K_a1_AI As Double
    Public K_Fi1_AI As Double
    Public K_Fi2_AI As Double
    Public K_Fi3_AI As Double
    Public K_axe1_AI As Double
    Public K_axe2_AI As Double
    Public K_axe3_AI As Double
    Public K_ales1_AI As Double
    Public K_ales2_AI As Double
    Public K_ales3_AI As Double
    Public K_jeu_palier1_AI As Double
    Public K_jeu_palier2_AI As Double
    Public K_jeu_palier3_AI As Double

    Public K_a1_IB As Double
    Public K_Fi1_IB As Double
    Public K_Fi2_IB As Double
    Public K_Fi3_IB As Double
    Public K_axe1_IB As Double
    Public K_axe2_IB As Double
    Public K_axe3_IB As Double
    Public K_ales1_IB As Double
    Public K_ales2_IB As Double
    Public K_ales3_IB As Double
    Public K_jeu_palier1_IB As Double
    Public K_jeu_palier2_IB As Double
    Public K_jeu_palier3_IB As Double

    Public K_a1_IT1 As Double
    Public K_Fi1_IT1 As Double
    Public K_Fi2_IT1 As Double
    Public K_Fi3_IT1 As Double
    Public K_axe1_IT1 As Double
    Public K_axe2_IT1 As Double
    Public K_axe3_IT1 As Double
    Public K_ales1_IT1 As Double
    Public K_ales2_IT1 As Double
    Public K_ales3_IT1 As Double
    Public K_jeu_palier1_IT1 As Double
    Public K_jeu_palier2_IT1 As Double
    Public K_jeu_palier3_IT1 As Double

    Public K_a1_IT2 As Double
    Public K_Fi1_IT2 As Double
    Public K_Fi2_IT2 As Double
    Public K_Fi3_IT2 As Double
    Public K_axe1_IT2 As Double
    Public K_axe2_IT2 As Double
    Public K_axe3_IT2 As Double
    Public K_ales1_IT2 As Double
    Public K_ales2_IT2 As Double
    Public K_ales3_IT2 As Double
    Public K_jeu_palier1_IT2 As Double
    Public K_jeu_palier2_IT2 As Double
    Public K_jeu_palier3_IT2 As Double

    Public K_a1_O2T1 As Double
    Public K_Fi1_O2T1 As Double
    Public K_Fi2_O2T1 As Double
    Public K_axe1_O2T1 As Double
    Public K_axe2_O2T1 As Double
    Public K_ales1_O2T1 As Double
    Public K_ales2_O2T1 As Double
    Public K_jeu_palier1_O2T1 As Double
    Public K_jeu_palier2_O2T1 As Double

    'b)	Mecanismes	a	cardans
    '	 solutions	extremes	non-lineaires
    '	a.1)	Pour	engrenage	epicycloidal	(composé	ou	non)

    Public K_JM1_epsA As Double
    Public K_JM2_epsA As Double
    Public K_JM3_epsA As Double
    Public K_JM1_epsG As Double
    Public K_JM2_epsG As Double
    Public K_JM3_epsG As Double

    '	a.2)	Pour	engrenage	simple	a	axe	fixes
    Public K_JM1_jfd1 As Double
    Public K_JM2_jfd1 As Double
    Public K_JM3_jfd1 As Double
    Public K_JM1_jfd2 As Double
    Public K_JM2_jfd2 As Double
    Public K_JM3_jfd2 As Double
    Public K_JM1_jb As Double
    Public K_JM2_jb As Double
    Public K_JM3_jb As Double

    '	a.3)	Pour	engrenage	simple	a	axe	exterieur
    Public K_JM1_AI As Double
    Public K_JM2_AI As Double
    Public K_JM3_AI As Double
    Public K_JM1_IB As Double
    Public K_JM2_IB As Double
    Public K_JM3_IB As Double
    Public K_JM1_IT1 As Double
    Public K_JM2_IT1 As Double
    Public K_JM3_IT1 As Double
    Public K_JM1_IT2 As Double
    Public K_JM2_IT2 As Double
    Public K_JM3_IT2 As Double
    Public K_JM1_gs1 As Double
    Public K_JM2_gs1 As Double
    Public K_JM3_gs1 As Double
    Public K_JM1_gs2 As Double
    Public K_JM2_gs2 As Double
    Public K_JM3_gs2 As Double
    Public K_JM1_jrap1 As Double
    Public K_JM2_jrap1 As Double
    Public K_JM3_jrap1 As Double
    Public K_JM1_jrap2 As Double
    Public K_JM2_jrap2 As Double
    Public K_JM3_jrap2 As Double
    Public K_JM1_O2T1 As Double
    Public K_JM2_O2T1 As Double

    'JEU	D‚ENTRAXE	DE	FONCTIONNEMENT	REDUIT	A	L‚INTERVALLE
    'DE	TOLERANCE [jfd1, jfd2, japv1, japv2]	=>	LE	JEU	MOYEN	EST	PLus	CENTRE
    Public KIT2_a1_epsA As Double
    Public KIT2_Fi1_epsA As Double
    Public KIT2_Fi2_epsA As Double
    Public KIT2_Fi3_epsA As Double
    Public KIT2_axe1_epsA As Double
    Public KIT2_axe2_epsA As Double
    Public KIT2_axe3_epsA As Double
    Public KIT2_ales1_epsA As Double
    Public KIT2_ales2_epsA As Double
    Public KIT2_ales3_epsA As Double
    Public KIT2_dtete1_epsA As Double
    Public KIT2_dtete2_epsA As Double
    Public KIT2_dtete3_epsA As Double
    Public KIT2_a1_epsG As Double
    Public KIT2_Fi1_epsG As Double
    Public KIT2_Fi2_epsG As Double
    Public KIT2_Fi3_epsG As Double
    Public KIT2_axe1_epsG As Double
    Public KIT2_axe2_epsG As Double
    Public KIT2_axe3_epsG As Double
    Public KIT2_ales1_epsG As Double
    Public KIT2_ales2_epsG As Double
    Public KIT2_ales3_epsG As Double
    Public KIT2_dtete1_epsG As Double
    Public KIT2_dtete2_epsG As Double
    Public KIT2_dtete3_epsG As Double
    Public KIT2_a1_jfd1 As Double
    Public KIT2_Fi1_jfd1 As Double
    Public KIT2_Fi2_jfd1 As Double
    Public KIT2_Fi3_jfd1 As Double
    Public KIT2_axe1_jfd1 As Double
    Public KIT2_axe2_jfd1 As Double
    Public KIT2_axe3_jfd1 As Double
    Public KIT2_ales1_jfd1 As Double
    Public KIT2_ales2_jfd1 As Double
    Public KIT2_ales3_jfd1 As Double
    Public KIT2_dpied1_jfd1 As Double
    Public KIT2_dpied2_jfd1 As Double
    Public KIT2_dtete2_jfd1 As Double
    Public KIT2_dtete3_jfd1 As Double
    Public KIT2_a1_jfd2 As Double
    Public KIT2_Fi1_jfd2 As Double
    Public KIT2_Fi2_jfd2 As Double
    Public KIT2_Fi3_jfd2 As Double
    Public KIT2_axe1_jfd2 As Double
    Public KIT2_axe2_jfd2 As Double
    Public KIT2_axe3_jfd2 As Double
    Public KIT2_ales1_jfd2 As Double
    Public KIT2_ales2_jfd2 As Double
    Public KIT2_ales3_jfd2 As Double
    Public KIT2_dtete1_jfd2 As Double
    Public KIT2_dtete2_jfd2 As Double
    Public KIT2_dpied2_jfd2 As Double
    Public KIT2_dpied3_jfd2 As Double
    Public KIT2_deport1_jb As Double
    Public KIT2_deport2_jb As Double
    Public KIT2_deport3_jb As Double
    Public KIT2_sn1_jb As Double
    Public KIT2_a1_jb As Double
    Public KIT2_Fi1_jb As Double
    Public KIT2_Fi2_jb As Double
    Public KIT2_Fi3_jb As Double
    Public KIT2_axe1_jb As Double
    Public KIT2_axe2_jb As Double
    Public KIT2_axe3_jb As Double
    Public KIT2_ales1_jb As Double
    Public KIT2_ales2_jb As Double
    Public KIT2_ales3_jb As Double
    Public KIT2_a1_jrap1 As Double
    Public KIT2_Fi1_jrap1 As Double
    Public KIT2_Fi2_jrap1 As Double
    Public KIT2_Fi3_jrap1 As Double
    Public KIT2_axe1_jrap1 As Double
    Public KIT2_axe2_jrap1 As Double
    Public KIT2_axe3_jrap1 As Double
    Public KIT2_ales1_jrap1 As Double
    Public KIT2_ales2_jrap1 As Double
    Public KIT2_ales3_jrap1 As Double
    Public KIT2_dtete2_jrap1 As Double
    Public KIT2_dtete3_jrap1 As Double
    Public KIT2_dpied1_jrap1 As Double
    Public KIT2_dpied2_jrap1 As Double
    Public KIT2_a1_jrap2 As Double
    Public KIT2_Fi1_jrap2 As Double
    Public KIT2_Fi2_jrap2 As Double
    Public KIT2_Fi3_jrap2 As Double
    Public KIT2_axe1_jrap2 As Double
    Public KIT2_axe2_jrap2 As Double
    Public KIT2_axe3_jrap2 As Double
    Public KIT2_ales1_jrap2 As Double
    Public KIT2_ales2_jrap2 As Double
    Public KIT2_ales3_jrap2 As Double
    Public KIT2_dtete1_jrap2 As Double
    Public KIT2_dtete2_jrap2 As Double
    Public KIT2_dpied2_jrap2 As Double
    Public KIT2_dpied3_jrap2 As Double
    Public KIT2_a1_gs1 As Double
    Public KIT2_Fi1_gs1 As Double
    Public KIT2_Fi2_gs1 As Double
    Public KIT2_Fi3_gs1 As Double
    Public KIT2_axe1_gs1 As Double
    Public KIT2_axe2_gs1 As Double
    Public KIT2_axe3_gs1 As Double
    Public KIT2_ales1_gs1 As Double
    Public KIT2_ales2_gs1 As Double
    Public KIT2_ales3_gs1 As Double
    Public KIT2_dtete1_gs1 As Double
    Public KIT2_dtete2_gs1 As Double
    Public KIT2_dtete3_gs1 As Double

    Public KIT2_a1_gs2 As Double
    Public KIT2_Fi1_gs2 As Double
    Public KIT2_Fi2_gs2 As Double
    Public KIT2_Fi3_gs2 As Double
    Public KIT2_axe1_gs2 As Double
    Public KIT2_axe2_gs2 As Double
    Public KIT2_axe3_gs2 As Double
    Public KIT2_ales1_gs2 As Double
    Public KIT2_ales2_gs2 As Double
    Public KIT2_ales3_gs2 As Double
    Public KIT2_dtete1_gs2 As Double
    Public KIT2_dtete2_gs2 As Double
    Public KIT2_a1_AI As Double
    Public KIT2_Fi1_AI As Double
    Public KIT2_Fi2_AI As Double
    Public KIT2_Fi3_AI As Double
    Public KIT2_axe1_AI As Double
    Public KIT2_axe2_AI As Double
    Public KIT2_axe3_AI As Double
    Public KIT2_ales1_AI As Double
    Public KIT2_ales2_AI As Double
    Public KIT2_ales3_AI As Double
    Public KIT2_dtete1_AI As Double
    Public KIT2_dtete2_AI As Double
    Public KIT2_dtete3_AI As Double
    Public KIT2_a1_IB As Double
    Public KIT2_Fi1_IB As Double
    Public KIT2_Fi2_IB As Double
    Public KIT2_Fi3_IB As Double
    Public KIT2_axe1_IB As Double
    Public KIT2_axe2_IB As Double
    Public KIT2_axe3_IB As Double
    Public KIT2_ales1_IB As Double
    Public KIT2_ales2_IB As Double
    Public KIT2_ales3_IB As Double
    Public KIT2_dtete1_IB As Double
    Public KIT2_dtete2_IB As Double
    Public KIT2_dtete3_IB As Double
    Public KIT2_a1_IT1 As Double
    Public KIT2_Fi1_IT1 As Double
    Public KIT2_Fi2_IT1 As Double
    Public KIT2_Fi3_IT1 As Double
    Public KIT2_axe1_IT1 As Double
    Public KIT2_axe2_IT1 As Double
    Public KIT2_axe3_IT1 As Double
    Public KIT2_ales1_IT1 As Double
    Public KIT2_ales2_IT1 As Double
    Public KIT2_ales3_IT1 As Double
    Public KIT2_dtete1_IT1 As Double
    Public KIT2_dtete2_IT1 As Double
    Public KIT2_dtete3_IT1 As Double
    Public KIT2_a1_IT2 As Double
    Public KIT2_Fi1_IT2 As Double
    Public KIT2_Fi2_IT2 As Double
    Public KIT2_Fi3_IT2 As Double
    Public KIT2_axe1_IT2 As Double
    Public KIT2_axe2_IT2 As Double
    Public KIT2_axe3_IT2 As Double
    Public KIT2_ales1_IT2 As Double
    Public KIT2_ales2_IT2 As Double
    Public KIT2_ales3_IT2 As Double
    Public KIT2_dtete1_IT2 As Double
    Public KIT2_dtete2_IT2 As Double
    Public KIT2_dtete3_IT2 As Double
    Public KIT2_a1_O2T1 As Double
    Public KIT2_Fi1_O2T1 As Double
    Public KIT2_Fi2_O2T1 As Double
    Public KIT2_axe1_O2T1 As Double
    Public KIT2_axe2_O2T1 As Double
    Public KIT2_ales1_O2T1 As Double
    Public KIT2_ales2_O2T1 As Double
    Public KIT2_dtete1_O2T1 As Double
    Public KIT2_dtete2_O2T1 As Double

    'ECART	DE	JEU	DE	TOLERANCE
    'JEU MINI RESPECTE	ET	PAS	FORCEMENT	JEU	MAXI
    Public ITJ_epsG As Double
    Public ITJ_epsA As Double
    Public ITJ_jfd1 As Double
    Public ITJ_jfd2 As Double
    Public ITJ_jb As Double
    Public ITJ_jrap1 As Double
    Public ITJ_jrap2 As Double
    Public ITJ_gs1 As Double
    Public ITJ_gs2 As Double
    Public ITJ_AI As Double
    Public ITJ_IB As Double
    Public ITJ_IT1 As Double
    Public ITJ_IT2 As Double
    Public ITJ_O2T1 As Double


    'variables utiles pour la definition des corrections geometrique
    Public retraitD1 As Double 'rectification du rebutage diamètre primitif
    Public retraitD2 As Double
    Public retraitD3 As Double
    Public retraitE1 As Double 'rectification du rebutage en epaisseur
    Public retraitE2 As Double
    Public retraitE3 As Double
    Public retraitP1 As Double 'rectification du rebutage en pas
    Public retraitP2 As Double
    Public retraitP3 As Double

    Public Cor_wk1 As Double 'correction reelle epaisseur
    Public Cor_wk2 As Double
    Public Cor_wk3 As Double
    Public Cor_dtete1 As Double 'correction reelle diamètre tete
    Public Cor_dtete2 As Double
    Public Cor_dtete3 As Double
    Public Cor_dpied1 As Double 'correction reelle diamètre pied de réference
    Public Cor_dpied2 As Double
    Public Cor_dpied3 As Double

    'variables utiles au calcul par MATHEMATICA
    Public module_n1_M As Double 'module reduit reference taillage
    Public module_n2_M As Double
    Public module_n3_M As Double
    Public module_t1_M As Double 'module reduit frontal reference taillage
    Public module_t2_M As Double
    Public module_t3_M As Double
    Public dprimitif1_M As Double 'diametre primitif reference taillage
    Public dprimitif2_M As Double
    Public dprimitif3_M As Double
    Public wkn1_M As Double 'epaisseur mesuree sur arc reference taillage
    Public wkn2_M As Double
    Public wkn3_M As Double
    Public wkt1_M As Double 'epaisseur mesuree sur arc frontale reference taillage
    Public wkt2_M As Double
    Public wkt3_M As Double
    Public deport1_M As Double 'denture longue deportee reference taillage
    Public deport2_M As Double
    Public deport3_M As Double
    Public sn1_M As Double 'epaisseur normale primitive reduite reference taillage
    Public sn2_M As Double
    Public sn3_M As Double
    Public st1_M As Double 'epaisseur frontale primitive reference taillage
    Public st2_M As Double
    Public st3_M As Double
    Public dtete1_M As Double 'diametre aux sommets reference taillage
    Public dtete2_M As Double
    Public dtete3_M As Double
    Public dpied1_M As Double 'diametre au pied reference taillage
    Public dpied2_M As Double
    Public dpied3_M As Double
    Public dbase1_M As Double 'diametre de base reference taillage
    Public dbase2_M As Double
    Public dbase3_M As Double
    Public pasHelice1_M As Double 'pas de l'helice reference taillage
    Public pasHelice2_M As Double
    Public pasHelice3_M As Double
    Public beta_M As Double 'angle hélice réference dprimitif
    Public beta1_M As Double
    Public beta2_M As Double
    Public beta3_M As Double
    Public beta_b1_M As Double 'angle hélice réference dbase1
    Public beta_b2_M As Double
    Public beta_b3_M As Double
    Public alpha_t1_M As Double 'angle pression frontal taillé reference taillage
    Public alpha_t2_M As Double 'angle pression frontal taillé reference taillage
    Public alpha_t3_M As Double 'angle pression frontal taillé reference taillage
    Public invalpha_t1_M As Double 'angle pression frontal taillé reference taillage
    Public invalpha_t2_M As Double 'angle pression frontal taillé reference taillage
    Public invalpha_t3_M As Double 'angle pression frontal taillé reference taillage

    'variables utiles pour le dessin
    Public echelle As Single 'coef  echelle graphique  AutoCAD fenetre
    Public echelle_base1 As Single 'coef  echelle graphique  dans bloc base1
    Public echelle_base2 As Single 'coef  echelle graphique  dans bloc base2
    Public echelle_base3 As Single 'coef  echelle graphique  dans bloc base3
    Public largeur_base As Single 'dimension du bloc base = W - 5
    Public largeur As Single 'largeur  du bloc base
    Public largeur1 As Single
    Public hauteur_base As Single 'dimension du bloc base = H - 12
    Public hauteur As Single 'hauteur du bloc base
    Public hauteur1 As Single
    Public decal_rot_base As Double 'decalage  rotation de bloc base
    Public decal_rot_base1 As Double
    Public decal_rot As Double 'decalage  rotation de 1°bloc GEAR1
    Public decal_rot1 As Double '	                                2°bloc GEAR2
    Public delta_rot As Double '	                                decalage	entre	GEAR1/GEAR2
    Public decal_rot_porte_sat As Double
    Public sca As Single 'coef  echelle graphique GEAR1
    Public sca1 As Single 'coef  echelle graphique GEAR2
    Public sca2 As Single 'coef  echelle graphique GEAR2
    Public scrx As Single 'coef  echelle graphique GEAR1
    Public scry As Single 'coef  echelle graphique GEAR1
    Public scrx1 As Single 'coef  echelle graphique GEAR1
    Public scry1 As Single 'coef  echelle graphique GEAR1
    Public scrx2 As Single 'coef  echelle graphique GEAR1
    Public scry2 As Single 'coef  echelle graphique GEAR1
    Public scr_base_X As Single
    Public scr_base_Y As Single
    Public increment As Single '	                            increment du nobre dents d'anime pour le décalage angulaire
    Public incr_calcul1 As Single '	                            1^rigidification de l'increment
    Public incr_option_angle As Single '	                            option angulaire precision de l'increment
    Public incr_base_angle As Single '	                            increment du nobre dents dans les blocs
    Public echelle_demande As Single '	                            echelle_fixe_demande x= x echelle, i= echelle calculee en fonction des dimensions
    Public decal_trans As Single '	                            increment trans entraxe 1 insertion toolbar animation
    Public decal_trans_base1 As Single '	                            increment trans entraxe 1 insertion toolbar animation
    Public delta_jeu_angle As Double '	                            ecart jeu de fonctionnement min/max
    Public gamma_max As Single '	                            angle max outils pour gamma max du cycloidal
    Public delta_x As Single '	                            increment std pour le cycloidal
    Public nb_crem As Single '	                            nombre de dents de la cremaillere d'outil
    Public nb_cercles As Single '	                            Idem  nb cercles tracés en trichoides
    Public nb_points As Single 'Idem nb points definissant chaque cercle

    'Variables	utiles	pour	le	tracé	developpante	au	format	DXF
    Public red As Integer
    Public green As Integer
    Public blue As Integer

    Public CouleurDeveloppante As System.Drawing.Color
    Public CouleurDeveloppante1 As System.Drawing.Color
    Public CouleurDeveloppante2 As System.Drawing.Color
    Public CouleurDeveloppante3 As System.Drawing.Color
    Public CouleurDtete As System.Drawing.Color
    Public CouleurDtete1 As System.Drawing.Color
    Public CouleurDtete2 As System.Drawing.Color
    Public CouleurDtete3 As System.Drawing.Color
    Public CouleurDpied As System.Drawing.Color
    Public CouleurDpied1 As System.Drawing.Color
    Public CouleurDpied2 As System.Drawing.Color
    Public CouleurDpied3 As System.Drawing.Color
    Public CouleurDbase As System.Drawing.Color
    Public CouleurDbase1 As System.Drawing.Color
    Public CouleurDbase2 As System.Drawing.Color
    Public CouleurDbase3 As System.Drawing.Color
    Public CouleurDactifPied As System.Drawing.Color
    Public CouleurDactifPied1 As System.Drawing.Color
    Public CouleurDactifPied2 As System.Drawing.Color
    Public CouleurDactifPied3 As System.Drawing.Color
    Public CouleurRaccordTete As System.Drawing.Color
    Public CouleurRaccordTete1 As System.Drawing.Color
    Public CouleurRaccordTete2 As System.Drawing.Color
    Public CouleurRaccordTete3 As System.Drawing.Color
    Public CouleurRaccordPied As System.Drawing.Color
    Public CouleurRaccordPied1 As System.Drawing.Color
    Public CouleurRaccordPied2 As System.Drawing.Color
    Public CouleurRaccordPied3 As System.Drawing.Color
    Public CouleurDprimitif As System.Drawing.Color
    Public CouleurDprimitif1 As System.Drawing.Color
    Public CouleurDprimitif2 As System.Drawing.Color
    Public CouleurDprimitif3 As System.Drawing.Color
    Public CouleurLigneAction As System.Drawing.Color
    Public CouleurOutilTaillage As System.Drawing.Color
    Public CouleurCercle1 As System.Drawing.Color
    Public CouleurCercle2 As System.Drawing.Color
    Public CouleurCercle3 As System.Drawing.Color
    Public AutorisationDessin As Boolean
    Public PtEcranX1 As Single
    Public PtEcranY1 As Single
    Public PtEcranX2 As Single
    Public PtEcranY2 As Single
    Public PtEcranX3 As Single
    Public PtEcranY3 As Single
    Public PtEcranX3_old As Single
    Public PtEcranY3_old As Single
    Public W_old As Single
    Public H_old As Single


    'variables  polaires du profil theorique
    Public alphapied As Double '	                angle	de	pression	cavite	cremaillere de base
    Public betapied As Double '	                abscisse du pts du pied
    Public tetapied As Double '	                angle de deminage de la dent
    Public angleteta As Double '	                angle polaire du pts courant sur la trichoide
    Public anglephib As Double '	                angle Phib/2 	
    Public raypolaire As Double '	                rayon polaire
    Public deltaphi1 As Double '	 angle pour Phi1=Phi
    Public longa As Double '	            longueur theorique (ou inftiniment petite) du profil
    Public longb As Double '	            longueur relle (ou finie) du profil
    Public ra_w As Single
    Public nb_dent_gauche As Single '	                            nombre de dents de l'engrenage a gauche de la dent traitee
    Public nb_dent_droite As Single '	                            nombre de dents de l'engrenage a droite de la dent traitee
    Public nb_dts_tracees As Single 'nombre de dents traitees
    Public LgTrace As Double '	                            longueur du profil tra‡able
    Public pasangul As Single '	                            pas angulaire (increment) pour le traitement
    Public Rcustom1 As Single
    Public Rcustom2 As Single

    Public a As Single
    Public b As Single
    Public b_1 As Single
    Public b_2 As Single
    Public c As Single
    Public c_1 As Single
    Public c_2 As Single
    Public d As Single
    Public E As Single
    Public H As Single
    Public S As Double
    Public P As Single
    Public long_P0_P3 As Double '	                            longueur de profil telle que droite(P0/P3)//Laxe
    Public long_P0_P6 As Double '	                            longueur de profil telle que droite(P0/P5)//Laxe
    Public long_P0_P8 As Double '	                            longueur de profil telle que droite(P0/P7)//Laxe
    Public rayon As Double '	                            rayon  courant
    Public angle As Double '	                            angle polaire courant

    'Variables a utiliser pour le TP
    Public ang_rayon As Single '	                            angle polaire de la trichoide
    Public angdepart As Single '	                            angle depart du point circle dans DrawArcCustom
    Public angdepart1 As Single '	                            angle depart du point circle dans DrawArcCustom
    Public angdepart2 As Single '	                            angle depart du point circle dans DrawArcCustom
    Public angdepart41 As Single '	                            angle depart du point circle dans DrawArcCustom
    Public angdepart42 As Single '	                            angle depart du point circle dans DrawArcCustom
    Public angdepart4_1 As Single '	                            angle depart du point circle dans DrawArcCustom
    Public angdepart4_2 As Single '	                            angle depart du point circle dans DrawArcCustom
    Public angdepart81 As Single '	                            angle depart du point circle dans DrawArcCustom
    Public angdepart82 As Single '	                            angle depart du point circle dans DrawArcCustom
    Public angdepart8_1 As Single '	                            angle depart du point circle dans DrawArcCustom
    Public angdepart8_2 As Single '	                            angle depart du point circle dans DrawArcCustom
    Public ang_rayon41 As Single '	                            angle polaire de la trichoide
    Public ang_rayon42 As Single '	                            angle polaire de la trichoide
    Public ang_rayon4_1 As Single '	                            angle polaire de la trichoide
    Public ang_rayon4_2 As Single '	                            angle polaire de la trichoide
    Public ang_rayon81 As Single '	                            angle polaire de la trichoide
    Public ang_rayon82 As Single '	                            angle polaire de la trichoide
    Public ang_rayon8_1 As Single '	                            angle polaire de la trichoide
    Public ang_rayon8_2 As Single '	                            angle polaire de la trichoide
    Public teta1 As Double
    Public teta2 As Double
    Public teta3 As Single
    Public teta4 As Single
    Public teta41 As Single
    Public teta42 As Single
    Public teta6 As Single
    Public teta7 As Single
    Public teta8 As Single
    Public teta81 As Single
    Public teta82 As Single
    Public teta9 As Single
    Public DX As Single
    Public DY As Single
    Public R_cercle As Single
    Public X_cercle As Single
    Public Y_cercle As Single
    Public X_cercle1 As Single
    Public Y_cercle1 As Single
    Public AC As Single
    Public A_1 As Single
    Public Xdd As Single
    Public Ydd As Single
    Public X0 As Single
    Public Y0 As Single
    Public X1 As Double
    Public Y1 As Double
    Public X2 As Double
    Public Y2 As Double
    Public X3 As Single
    Public Y3 As Single
    Public X4 As Single
    Public Y4 As Single
    Public X5A As Single
    Public Y5A As Single
    Public X5B As Single
    Public Y5B As Single
    Public X5C As Single
    Public Y5C As Single
    Public X51A As Single
    Public Y51A As Single
    Public X51B As Single
    Public Y51B As Single
    Public X52A As Single
    Public Y52A As Single
    Public X52B As Single
    Public Y52B As Single
    Public X6 As Single
    Public Y6 As Single
    Public X61A As Single
    Public Y61A As Single
    Public X61B As Single
    Public Y61B As Single
    Public X7 As Single
    Public Y7 As Single
    Public X71A As Single
    Public Y71A As Single
    Public X71B As Single
    Public Y71B As Single
    Public X8 As Single
    Public Y8 As Single
    Public X9 As Single
    Public Y9 As Single
    Public X10 As Single
    Public Y10 As Single
    Public X11A1 As Single
    Public Y11A1 As Single
    Public X11A2 As Single
    Public Y11A2 As Single
    Public X11B1 As Single
    Public Y11B1 As Single
    Public X11B2 As Single
    Public Y11B2 As Single
    Public X_T1 As Single
    Public Y_T1 As Single
    Public X_T2 As Single
    Public Y_T2 As Single
    Public XT1 As Single
    Public YT1 As Single

    'Variables calculees a partir de la feuille initialisation sheet structure
    Public X_I As Single
    Public Y_I As Single
    Public X_A As Single
    Public Y_A As Single
    Public X_B As Single
    Public Y_B As Single
    Public X_V As Single
    Public Y_V As Single
    Public X_W As Single
    Public Y_W As Single
    Public X_1 As Single
    Public Y_1 As Single
    Public X_2 As Single
    Public Y_2 As Single
    Public X_3 As Single
    Public Y_3 As Single
    Public X1_1 As Single
    Public Y1_1 As Single
    Public X1_2 As Single
    Public Y1_2 As Single
    Public X10_1 As Single
    Public Y10_1 As Single
    Public X10_2 As Single
    Public Y10_2 As Single
    Public X2_1 As Single
    Public Y2_1 As Single
    Public X2_2 As Single
    Public Y2_2 As Single
    Public X20_1 As Single
    Public Y20_1 As Single
    Public X20_2 As Single
    Public Y20_2 As Single
    Public X3_1 As Single
    Public Y3_1 As Single
    Public X3_2 As Single
    Public Y3_2 As Single
    Public X30_1 As Single
    Public Y30_1 As Single
    Public X30_2 As Single
    Public Y30_2 As Single
    Public X4_1 As Single
    Public Y4_1 As Single
    Public X4_2 As Single
    Public Y4_2 As Single
    Public X40_1 As Single
    Public Y40_1 As Single
    Public X40_2 As Single
    Public Y40_2 As Single
    Public X6_1 As Single
    Public Y6_1 As Single
    Public X6_2 As Single
    Public Y6_2 As Single
    Public X60_1 As Single
    Public Y60_1 As Single
    Public X60_2 As Single
    Public Y60_2 As Single
    Public X7_1 As Single
    Public Y7_1 As Single
    Public X7_2 As Single
    Public Y7_2 As Single
    Public X70_1 As Single
    Public Y70_1 As Single
    Public X70_2 As Single
    Public Y70_2 As Single
    Public X8_1 As Single
    Public Y8_1 As Single
    Public X8_2 As Single
    Public Y8_2 As Single
    Public X80_1 As Single
    Public Y80_1 As Single
    Public X80_2 As Single
    Public Y80_2 As Single
    Public X9_1 As Single
    Public Y9_1 As Single
    Public X9_2 As Single
    Public Y9_2 As Single
    Public X90_1 As Single
    Public Y90_1 As Single
    Public X90_2 As Single
    Public Y90_2 As Single

    'fin feuille sheet structure
    'ces points sont exterieurs  la Sheet,
    Public XT As Single
    Public YT As Single
    Public Xa As Single
    Public Ya As Single
    Public Xb As Single
    Public Yb As Single
    Public Xc As Single
    Public Yc As Single
    Public X11A3 As Single
    Public Y11A3 As Single
    Public X11B3 As Single
    Public Y11B3 As Single
    Public XT_tmp1 As Double
    Public YT_tmp1 As Double
    Public XT_tmp2 As Double
    Public YT_tmp2 As Double
    Public angle_e As Double
    Public XTe As Double
    Public YTe As Double

    'variables "sfn" utiles pour le dessin en 2D
    Public X1_sfn As Single
    Public Y1_sfn As Single
    Public X2_sfn As Single
    Public Y2_sfn As Single
    Public X3_sfn As Single
    Public Y3_sfn As Single
    Public X31_sfn As Single
    Public Y31_sfn As Single
    Public X4_sfn As Single
    Public Y4_sfn As Single
    Public X5_sfn As Single
    Public Y5_sfn As Single
    Public X51_sfn As Single
    Public Y51_sfn As Single
    Public X6_sfn As Single
    Public Y6_sfn As Single
    Public X61_sfn As Single
    Public Y61_sfn As Single
    Public R3_sfn As Single
    Public R4_sfn As Single
    Public R31_sfn As Single
    Public R61_sfn As Single
    Public Ang3_sfn As Single
    Public Ang31_sfn As Single
    Public Ang4_sfn As Single
    Public Ang61_sfn As Single

    'variables au dessin de la section SFn
    Public SFn As Double 'section résistante a la rupture
    Public hFe As Double 'bras de levier de la force tg
    Public alpha_Fen As Double 'angle de noyau de la dent   
    'variables dessin cremaillere circonference unitaire
    Public pasAxial_outil As Double
    Public module_t_outil As Double
    Public alpha_t_outil As Double
    Public dtete_outil As Double
    Public dpied_outil As Double
    Public dprimitif_outil As Double
    Public dbase_outil As Double
    Public deport_outil As Double
    Public sn1_outil As Double
    Public st1_outil As Double
    Public sta1_outil As Double
    Public st_outil As Double
    Public dpige_outil As Double
    Public cote_pige_outil As Double
    Public nbdent_outil As Double
    Public alpha_w_outil As Double
    Public invalpha_w_outil As Double
    Public alpha_a1_outil As Double
    Public invalpha_a1_outil As Double
    Public entraxe_min_outil As Double

    'variables dessin grandeurs cotées extérieurement pour envisager la compatibilité parallele arles avec les entraxe dépendant des outils
    Public delta_x1 As Double
    Public delta_y1 As Double

    'variables utiles au dessin du profil objectif couleur jaune
    Public anglephib_outil As Double
    Public mu As Double
    Public scaX As Single '	Single
    Public scaY As Single '	Single
    Public ptXmax As Single '	Single
    Public ptYmax As Single '	Single
    Public lgW As Single '	Single
    Public lgH As Single '	Single
    Public accord As Single '	Single
    Public affichage_barre As Single '	Single
    Public no_simulation As Single
    Public no_simulation_retenue As Single '	Single
    Public nb_simulation As Single '	Single
    Public nb_combinaison_total As Single '	Single
    Public nb_combinaison1 As Single '	Single
    Public nb_combinaison2 As Single '	Single
    Public nb_combinaison3 As Single '	Single
    Public nb_combinaison4 As Single '	Single
    Public nb_combinaison5 As Single '	Single
    Public nb_combinaison6 As Single '	Single
    Public nb_combinaison7 As Single '	Single
    Public nb_combinaison8 As Single '	Single
    Public nb_combinaison9 As Single '	Single
    Public nb_combinaison10 As Single '	Single
    Public nb_combinaison11 As Single '	Single
    Public nb_combinaison12 As Single '	Single
    Public increment10 As Single '	Single
    Public increment20 As Single '	Single
    Public increment30 As Single '	Single
    Public increment40 As Single '	Single
    Public increment50 As Single '	Single
    Public increment60 As Single '	Single
    Public increment70 As Single '	Single
    Public increment80 As Single '	Single
    Public increment90 As Single '	Single
    Public increment100 As Single '	Single
    Public increment110 As Single '	Single
    Public increment120 As Single '	Single
    Public increment121 As Single '	Single
    Public increment122 As Single '	Single
    Public valeur11 As Single '	Single
    Public valeur12 As Single '	Single
    Public valeur21 As Single
    Public valeur22 As Single
    Public valeur31 As Single
    Public valeur32 As Single
    Public valeur41 As Single
    Public valeur42 As Single
    Public valeur51 As Single
    Public valeur52 As Single
    Public valeur61 As Single
    Public valeur62 As Single
    Public valeur71 As Single
    Public valeur72 As Single
    Public valeur81 As Single
    Public valeur82 As Single
    Public valeur91 As Single
    Public valeur92 As Single
    Public valeur101 As Single
    Public valeur102 As Single
    Public valeur111 As Single
    Public valeur112 As Single
    Public valeur120 As Single
    Public valeur121 As Single
    Public valeur122 As Single
    Public i10 As Single
    Public i20 As Single
    Public i30 As Single
    Public i40 As Single
    Public i50 As Single
    Public i60 As Single
    Public i70 As Single
    Public i80 As Single
    Public i90 As Single
    Public i100 As Single
    Public i110 As Single
    Public limite_a_mini As Single
    Public limite_a_maxi As Single
    Public limite_conduite_mini As Single
    Public limite_gs_maxi As Single
    Public limite_ecart_gs As Single
    Public limite_rap_mini As Single
    Public limite_sna_mini As Single
    Public limite_sigmaF1_maxi As Single
    Public limite_sigmaF2_maxi As Single

    'Variables	utiles	pour	les	tracés	ISO 2576
    Public trace_DXF As Boolean
    Public angleteta1 As Single '	angle	teta	dans	el	repere	XT,YT	du	profil	de	la	cremaillere	d'outil	pignon/cremaillere
    Public angleteta2 As Single '	angle	teta	dans	el	repere	XT,YT	du	profil	de	la	cremaillere	d'outil	roue/cremaillere
    Public angfin As Single '	angle	fin	pour	la	courbe	partie	concave	du	profil	outil
    Public angfin1 As Single '	angle	fin	pour	la	courbe	partie	concave	du	profil	outil		roue
    Public angfin2 As Single '	angle	fin	pour	la	courbe	partie	concave	du	profil	outil		pignon	*-1
    Public invphi2 As Single '	angle	fin	pour	la	courbe	partie	concave	du	profil	outil		pignon	*-1
    Public X5 As Single '	coordonnees	de	USAL	du	profil	sa	partie	concave	du	profil	outil		pignon,roue	*-1
    Public Y5 As Single '	coordonnees	de	USAL	du	profil	sa	partie	concave	du	profil	outil		pignon,roue	*-1
    Public X5_1 As Single '	coordonnees	de	USAL	du	profil	sa	partie	concave	du	profil	outil		pignon,roue	*-1
    Public Y5_1 As Single '	coordonnees	de	USAL	du	profil	sa	partie	concave	du	profil	outil		pignon,roue	*-1
    Public X5_2 As Single '	coordonnees	de	USAL	du	profil	sa	partie	concave	du	profil	outil		pignon,roue	*-1
    Public Y5_2 As Single '	coordonnees	de	USAL	du	profil	sa	partie	concave	du	profil	outil		pignon,roue	*-1
    Public NbPointsTrace As Double
    Public NbPointsTraceDXF As Double
    Public NbCerclesTraceDXF As Double
    Public NbDentsTraceDXF As String
    Public ExportDxfdeveloppante As String = "lignes" ' the DXF options dialog shows the polygonal flank as its default

    'variables  ajoutees dans le cadre de la problematique rendu 3D
    Public X3D_element As Integer 'element traité
    Public type_engrenage_par_etage(6) As String ' 1=cylind, 2=helicoidal, 3=helicoidal a chevron,
    ' 4=spirobevel, 5=Vr min, 6=Vr moyen, 7=couronne, 8=planetaire
    Public X3D_X As Single 'passage des variables dans le fchier .WRML
    Public X3D_Y As Single 'passage des variables dans le fchier .WRML
    Public X3D_Z As Single 'passage des variables dans le fchier .WRML
    Public X3D_angle As Single
    Public X3D_rp_R As Single
    Public X3D_rp_X As Single
    Public X3D_rp_Y As Single
    Public X3D_rp_angdepart As Single
    Public X3D_rp_angfin As Single
    Public X3D_rf_R As Single
    Public X3D_rf_X As Single
    Public X3D_rf_Y As Single
    Public X3D_rf_angdepart As Single
    Public X3D_rf_angfin As Single
    Public X3D_ra_R As Single
    Public X3D_ra_X As Single
    Public X3D_ra_Y As Single
    Public X3D_ra_angdepart As Single
    Public X3D_ra_angfin As Single
    Public X3D_rt_R As Single
    Public X3D_rt_X As Single
    Public X3D_rt_Y As Single
    Public X3D_rt_angdepart As Single
    Public X3D_rt_angfin As Single

    Public X3D_red As Single
    Public X3D_green As Single
    Public X3D_blue As Single
    Public decal_rot_3D As Double
    Public X3D_aff_faces As Boolean
    Public X3D_vit_rotation As Single
    Public X3D_color1 As String
    Public X3D_color2 As String
    Public X3D_color3 As String
    Public X3D_transparence1 As Single
    Public X3D_transparence2 As Single
    Public X3D_transparence3 As Single
    Public X3D_decalageX1 As Single
    Public X3D_decalageX2 As Single
    Public X3D_decalageX3 As Single
    Public X3D_decalageY1 As Single
    Public X3D_decalageY2 As Single
    Public X3D_decalageY3 As Single
    Public X3D_decalageZ1 As Single
    Public X3D_decalageZ2 As Single
    Public X3D_decalageZ3 As Single
    Public X3D_C_inter As Single '	continu ou contact interrompu
    Public Dessin_3D As Boolean = False ' pour partie correction droite=false min et max
    Public X3D_w1(5) As Single '	 point (0,0,0) delta rot
    Public X3D_w2(5) As Single '	 point (0,0,1)=w2
    Public X3D_w3(5) As Single '	 point (0,1,0)
    Public X3D_w4(5) As Single '	 point (1,0,0)

End Module
