Partial Class MDIdenture
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIdenture))
        Me.OpenFileDialog0 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog0 = New System.Windows.Forms.SaveFileDialog()
        Me.StatusStrip0 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.test_virgule = New System.Windows.Forms.TextBox()
        Me.ToolTip0 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ColorDialog0 = New System.Windows.Forms.ColorDialog()
        Me.TabControlMenu1 = New System.Windows.Forms.TabControl()
        Me.TabPage0 = New System.Windows.Forms.TabPage()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolStripAccueilAide = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator_15 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonAccueilAide = New System.Windows.Forms.ToolStripButton()
        Me.LogoLogiciel11 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolStripAccueilOutilsComplements2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonAccueilCalculsPartic = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButtonAccueilCompl = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuAccueilOutilsGeometrie = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuAccueilOutilsResistance = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripAccueilOutilsComplements1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonAccueilHauteurDent = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonAccueilRayon_pied = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonAccueilOptionOpti_gs = New System.Windows.Forms.ToolStripButton()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.aff1_reference_etage = New System.Windows.Forms.Label()
        Me.aff1_icone_type_engrenage = New System.Windows.Forms.Label()
        Me.aff1_type_engrenage = New System.Windows.Forms.Label()
        Me.ToolStripAccueilFichier = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonAccueilOuvrir = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonAccueilEnregistrer = New System.Windows.Forms.ToolStripButton()
        Me.LabelAccueilFichier = New System.Windows.Forms.Label()
        Me.LabelAccueilTraces = New System.Windows.Forms.Label()
        Me.LabelAccueilTypeEngrenage = New System.Windows.Forms.Label()
        Me.ToolStripAccueilTraces = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonAccueilTraceElement1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonAccueilTraceElement2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonAccueilTraceElement3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonAccueilTraceEngrenement = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonAccueilTrace3D = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButtonAccueilTraceAutre = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuAccueilTraceTrain = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator_04 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuAccueilTracePige1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuAccueilTracePige2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuAccueilTracePige3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator_05 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuAccueilTraceGeneration1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuAccueilTraceGeneration2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuAccueilTraceGeneration3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator_06 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuAccueilTraceTolerance1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuAccueilTraceTolerance2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuAccueilTraceTolerance3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuAccueilTraceEngrenement = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator_07 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuAccueilTraceMoule1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuAccueilTraceMoule2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuAccueilTraceMoule3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator_08 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuAccueilTraceOptions3D = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator_13 = New System.Windows.Forms.ToolStripSeparator()
        Me.LabelAccueilOutils = New System.Windows.Forms.Label()
        Me.LabelAccueilAnalyses = New System.Windows.Forms.Label()
        Me.ToolStripAccueilAnalyses = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonAccueilEngrenement = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonAccueilResistance = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonAccueilTolerance = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonAccueilControle = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator_14 = New System.Windows.Forms.ToolStripSeparator()
        Me.LabelAccueilComposants = New System.Windows.Forms.Label()
        Me.ToolStripAccueilComposants = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator_11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonAccueilPignon = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonAccueilRoue = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonAccueilCouronne = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonAccueilCarter = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator_12 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel21 = New System.Windows.Forms.TableLayoutPanel()
        Me.LogoLogiciel21 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel22 = New System.Windows.Forms.TableLayoutPanel()
        Me.aff2_reference_etage = New System.Windows.Forms.Label()
        Me.aff2_icone_type_engrenage = New System.Windows.Forms.Label()
        Me.aff2_type_engrenage = New System.Windows.Forms.Label()
        Me.LabelOutilsFichier = New System.Windows.Forms.Label()
        Me.ToolStripMenuOutilsFichier = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonOutilsOuvrir = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonOutilsEnregistrer = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMenuOutilsAide = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonOutilsLogicielUtilisation = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonOutilsLogicielPresentation = New System.Windows.Forms.ToolStripButton()
        Me.LabelOutilsAide = New System.Windows.Forms.Label()
        Me.ToolStripMenuOutilsPredefinitions = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator_21 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonOutilsPreDefinition = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonOutilsTrains = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonOutilsDeports = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonOutilsSimulations = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMenuOutilsMoule = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuOutilsMoule1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuOutilsMoule2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuOutilsMoule3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator_22 = New System.Windows.Forms.ToolStripSeparator()
        Me.LabelOutilsTypeEngrenage = New System.Windows.Forms.Label()
        Me.ToolStripMenuOutilsInformations = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonOutilsCourbesMatiere = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonOutilsMatiere = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButtonQualite = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuOutilsQualiteISOFi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuOutilsQualiteISO_fi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButtonOutilsGeneral = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuOutilsGeneralInfo0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuOutilsGeneralInfo1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuOutilsGeneralInfo2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuOutilsGeneralInfo3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuOutilsGeneralInfo4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuOutilsGeneralReducteurs = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuOutilsGeneralCdc = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuOutilsGeneralUnites = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuOutilsGeneralNbPremiers = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator_23 = New System.Windows.Forms.ToolStripSeparator()
        Me.LabelOutilsInformation = New System.Windows.Forms.Label()
        Me.LabelOutilsAideDefinition = New System.Windows.Forms.Label()
        Me.LabelOutilsOutils = New System.Windows.Forms.Label()
        Me.TableLayoutPanel23 = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolStripMenuOutilsOutils = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonOutilsCalculatrice = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonOutilsConversion = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonOutilsLexique = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMenuOutilsBasicExpert = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuOutilsLangue = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDropDownButtonOutilLangue = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripDropDownButtonOutilLangueFR = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButtonOutilLangueEN = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel31 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel33 = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolStripMenuRapport6 = New System.Windows.Forms.ToolStrip()
        Me.LabelRapportRapports3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox_TailleEcran = New System.Windows.Forms.ToolStripComboBox()
        Me.LabelRapportRapports2 = New System.Windows.Forms.Label()
        Me.LogoLogiciel31 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel32 = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolStripMenuRapport1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonRapportFrancais = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRapportAnglais = New System.Windows.Forms.ToolStripButton()
        Me.LabelRapportImprimer = New System.Windows.Forms.Label()
        Me.ToolStripMenuRapportImprimer = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonRapportMise_page = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRapportApercu = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRapportImprimer = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRapportExport = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator_31 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuRapportOutils = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator_32 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonRapportEn_tete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRapportPersonalise = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator_33 = New System.Windows.Forms.ToolStripSeparator()
        Me.LabelRapportRapports1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel34 = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolStripMenuRapport4 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonRapportControle = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRapportTolerance = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMenuRapport3 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonRapportCarter = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRapportEngrenement = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRapportResistance = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMenuRapport2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonRapportPignon = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRapportRoue = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRapportCouronne = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMenuRapport5 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonRapportMoule1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRapportMoule2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRapportMoule3 = New System.Windows.Forms.ToolStripButton()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel41 = New System.Windows.Forms.TableLayoutPanel()
        Me.LogoLogiciel41 = New System.Windows.Forms.PictureBox()
        Me.ToolStripMenuExportFichier = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonExportTxt = New System.Windows.Forms.ToolStripButton()
        Me.LabelExportRapports = New System.Windows.Forms.Label()
        Me.LabelExportGeometrie = New System.Windows.Forms.Label()
        Me.ToolStripMenuExportProfils = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator_41 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButtonParamDxf = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButtonExportDxf = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuExportDxf1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuExportDxf2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuExportDxf3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuExportMouleDXF = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuExportMouleDxf1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuExportMouleDxf2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuExportMouleDxf3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator_42 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButtonExportDev_point = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuExportDev_point1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuExportDev_point2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuExportDev_point3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButtonExportDev_cercle = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuExportDev_cercle1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuExportDev_cercle2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuExportDev_cercle3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator_43 = New System.Windows.Forms.ToolStripSeparator()
        Me.TableLayoutPanel_000 = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolStripFichier = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonFichierNouveau = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonFichierOuvrir = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonFichierFermer = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonFichierEnregistrer = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonFichierEnregistrerSous = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator_01 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonFichierOptions = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonFichierA_Propos = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator_02 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonFichierQuitter = New System.Windows.Forms.ToolStripButton()
        Me.TableLayoutPanel_001 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel_600 = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolStrip600 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDropDownButton600 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem601 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem602 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem603 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem604 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem605 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem606 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem607 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem610 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem611 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label600 = New System.Windows.Forms.Label()
        Me.Button002 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel_500 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label500 = New System.Windows.Forms.Label()
        Me.ToolStrip500 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDropDownButton500 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem501 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem502 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem503 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem504 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem505 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem506 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem507 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem510 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem511 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button600 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel_400 = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolStrip400 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDropDownButton400 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem401 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem402 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem403 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem404 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem405 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem406 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem407 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem410 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem411 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label400 = New System.Windows.Forms.Label()
        Me.Button500 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel_300 = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolStrip300 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDropDownButton300 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem301 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem302 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem303 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem304 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem305 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem306 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem307 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem308 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem310 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem311 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label300 = New System.Windows.Forms.Label()
        Me.Button300 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel_200 = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolStrip200 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDropDownButton200 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem201 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem202 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem203 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem204 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem205 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem206 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem207 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem208 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem210 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem211 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Button200 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel_100 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.ToolStrip100 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDropDownButton100 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem101 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem102 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem103 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem104 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem105 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem106 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem107 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem108 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem110 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem111 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label003 = New System.Windows.Forms.Label()
        Me.Button100 = New System.Windows.Forms.Button()
        Me.Label002 = New System.Windows.Forms.Label()
        Me.Label001 = New System.Windows.Forms.Label()
        Me.Button000 = New System.Windows.Forms.Button()
        Me.Button400 = New System.Windows.Forms.Button()
        Me.NumUpDownNbEtage = New System.Windows.Forms.NumericUpDown()
        Me.Label000 = New System.Windows.Forms.Label()
        Me.zone_information_texte = New System.Windows.Forms.ListBox()
        Me.zone_information_image = New System.Windows.Forms.Panel()
        Me.zone_information = New System.Windows.Forms.TableLayoutPanel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ContextMenuStrip0 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemCtrF1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCtrF2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCtrF3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator_03 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItemAltF1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemAltF2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemAltF3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.marge_droite_MDI = New System.Windows.Forms.Panel()
        Me.StatusStrip0.SuspendLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlMenu1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.ToolStripAccueilAide.SuspendLayout()
        CType(Me.LogoLogiciel11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.ToolStripAccueilOutilsComplements2.SuspendLayout()
        Me.ToolStripAccueilOutilsComplements1.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.ToolStripAccueilFichier.SuspendLayout()
        Me.ToolStripAccueilTraces.SuspendLayout()
        Me.ToolStripAccueilAnalyses.SuspendLayout()
        Me.ToolStripAccueilComposants.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel21.SuspendLayout()
        CType(Me.LogoLogiciel21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel22.SuspendLayout()
        Me.ToolStripMenuOutilsFichier.SuspendLayout()
        Me.ToolStripMenuOutilsAide.SuspendLayout()
        Me.ToolStripMenuOutilsPredefinitions.SuspendLayout()
        Me.ToolStripMenuOutilsInformations.SuspendLayout()
        Me.TableLayoutPanel23.SuspendLayout()
        Me.ToolStripMenuOutilsOutils.SuspendLayout()
        Me.ToolStripMenuOutilsBasicExpert.SuspendLayout()
        Me.ToolStripMenuOutilsLangue.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TableLayoutPanel31.SuspendLayout()
        Me.TableLayoutPanel33.SuspendLayout()
        Me.ToolStripMenuRapport6.SuspendLayout()
        CType(Me.LogoLogiciel31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel32.SuspendLayout()
        Me.ToolStripMenuRapport1.SuspendLayout()
        Me.ToolStripMenuRapportImprimer.SuspendLayout()
        Me.ToolStripMenuRapportOutils.SuspendLayout()
        Me.TableLayoutPanel34.SuspendLayout()
        Me.ToolStripMenuRapport4.SuspendLayout()
        Me.ToolStripMenuRapport3.SuspendLayout()
        Me.ToolStripMenuRapport2.SuspendLayout()
        Me.ToolStripMenuRapport5.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel41.SuspendLayout()
        CType(Me.LogoLogiciel41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripMenuExportFichier.SuspendLayout()
        Me.ToolStripMenuExportProfils.SuspendLayout()
        Me.TableLayoutPanel_000.SuspendLayout()
        Me.ToolStripFichier.SuspendLayout()
        Me.TableLayoutPanel_001.SuspendLayout()
        Me.TableLayoutPanel_600.SuspendLayout()
        Me.ToolStrip600.SuspendLayout()
        Me.TableLayoutPanel_500.SuspendLayout()
        Me.ToolStrip500.SuspendLayout()
        Me.TableLayoutPanel_400.SuspendLayout()
        Me.ToolStrip400.SuspendLayout()
        Me.TableLayoutPanel_300.SuspendLayout()
        Me.ToolStrip300.SuspendLayout()
        Me.TableLayoutPanel_200.SuspendLayout()
        Me.ToolStrip200.SuspendLayout()
        Me.TableLayoutPanel_100.SuspendLayout()
        Me.ToolStrip100.SuspendLayout()
        CType(Me.NumUpDownNbEtage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.zone_information.SuspendLayout()
        Me.ContextMenuStrip0.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip0
        '
        Me.StatusStrip0.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip0.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip0.Location = New System.Drawing.Point(0, 819)
        Me.StatusStrip0.Name = "StatusStrip0"
        Me.StatusStrip0.Size = New System.Drawing.Size(1540, 26)
        Me.StatusStrip0.TabIndex = 7
        Me.StatusStrip0.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(141, 20)
        Me.ToolStripStatusLabel1.Text = "                                 "
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(1384, 20)
        Me.ToolStripStatusLabel2.Spring = True
        Me.ToolStripStatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'test_virgule
        '
        Me.test_virgule.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.test_virgule.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.test_virgule.Location = New System.Drawing.Point(949, 236)
        Me.test_virgule.Margin = New System.Windows.Forms.Padding(2)
        Me.test_virgule.Name = "test_virgule"
        Me.test_virgule.Size = New System.Drawing.Size(100, 22)
        Me.test_virgule.TabIndex = 9
        Me.test_virgule.Text = "10.4"
        Me.test_virgule.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.test_virgule.Visible = False
        '
        'ErrorProvider
        '
        Me.ErrorProvider.BlinkRate = 150
        Me.ErrorProvider.ContainerControl = Me
        '
        'TabControlMenu1
        '
        Me.TabControlMenu1.Controls.Add(Me.TabPage0)
        Me.TabControlMenu1.Controls.Add(Me.TabPage1)
        Me.TabControlMenu1.Controls.Add(Me.TabPage2)
        Me.TabControlMenu1.Controls.Add(Me.TabPage3)
        Me.TabControlMenu1.Controls.Add(Me.TabPage4)
        Me.TabControlMenu1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControlMenu1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControlMenu1.HotTrack = True
        Me.TabControlMenu1.ItemSize = New System.Drawing.Size(150, 25)
        Me.TabControlMenu1.Location = New System.Drawing.Point(0, 0)
        Me.TabControlMenu1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControlMenu1.Name = "TabControlMenu1"
        Me.TabControlMenu1.SelectedIndex = 0
        Me.TabControlMenu1.Size = New System.Drawing.Size(1540, 150)
        Me.TabControlMenu1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControlMenu1.TabIndex = 16
        '
        'TabPage0
        '
        Me.TabPage0.BackColor = System.Drawing.Color.Transparent
        Me.TabPage0.Location = New System.Drawing.Point(4, 29)
        Me.TabPage0.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage0.Name = "TabPage0"
        Me.TabPage0.Size = New System.Drawing.Size(1532, 117)
        Me.TabPage0.TabIndex = 0
        Me.TabPage0.Text = "Fichier"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel11)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1532, 117)
        Me.TabPage1.TabIndex = 5
        Me.TabPage1.Text = "Accueil"
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel11.ColumnCount = 9
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.ToolStripAccueilAide, 7, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.LogoLogiciel11, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.TableLayoutPanel13, 6, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.TableLayoutPanel12, 2, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.ToolStripAccueilFichier, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.LabelAccueilFichier, 1, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.LabelAccueilTraces, 4, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.LabelAccueilTypeEngrenage, 2, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.ToolStripAccueilTraces, 4, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.LabelAccueilOutils, 6, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.LabelAccueilAnalyses, 5, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.ToolStripAccueilAnalyses, 5, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.LabelAccueilComposants, 3, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.ToolStripAccueilComposants, 3, 0)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 2
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(1532, 117)
        Me.TableLayoutPanel11.TabIndex = 1
        '
        'ToolStripAccueilAide
        '
        Me.ToolStripAccueilAide.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripAccueilAide.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripAccueilAide.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripAccueilAide.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripAccueilAide.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator_15, Me.ToolStripButtonAccueilAide})
        Me.ToolStripAccueilAide.Location = New System.Drawing.Point(1844, 0)
        Me.ToolStripAccueilAide.Name = "ToolStripAccueilAide"
        Me.ToolStripAccueilAide.Size = New System.Drawing.Size(77, 71)
        Me.ToolStripAccueilAide.TabIndex = 51
        '
        'ToolStripSeparator_15
        '
        Me.ToolStripSeparator_15.Name = "ToolStripSeparator_15"
        Me.ToolStripSeparator_15.Size = New System.Drawing.Size(6, 71)
        '
        'ToolStripButtonAccueilAide
        '
        Me.ToolStripButtonAccueilAide.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonAccueilAide.Image = CType(resources.GetObject("ToolStripButtonAccueilAide.Image"), System.Drawing.Image)
        Me.ToolStripButtonAccueilAide.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonAccueilAide.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonAccueilAide.Name = "ToolStripButtonAccueilAide"
        Me.ToolStripButtonAccueilAide.Size = New System.Drawing.Size(68, 68)
        Me.ToolStripButtonAccueilAide.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'LogoLogiciel11
        '
        Me.LogoLogiciel11.BackColor = System.Drawing.Color.Transparent
        Me.LogoLogiciel11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.LogoLogiciel11.Location = New System.Drawing.Point(0, 0)
        Me.LogoLogiciel11.Margin = New System.Windows.Forms.Padding(0)
        Me.LogoLogiciel11.Name = "LogoLogiciel11"
        Me.LogoLogiciel11.Size = New System.Drawing.Size(60, 89)
        Me.LogoLogiciel11.TabIndex = 49
        Me.LogoLogiciel11.TabStop = False
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 2
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.ToolStripAccueilOutilsComplements2, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.ToolStripAccueilOutilsComplements1, 0, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(1448, 2)
        Me.TableLayoutPanel13.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(394, 93)
        Me.TableLayoutPanel13.TabIndex = 13
        '
        'ToolStripAccueilOutilsComplements2
        '
        Me.ToolStripAccueilOutilsComplements2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripAccueilOutilsComplements2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripAccueilOutilsComplements2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripAccueilOutilsComplements2.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripAccueilOutilsComplements2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonAccueilCalculsPartic, Me.ToolStripDropDownButtonAccueilCompl})
        Me.ToolStripAccueilOutilsComplements2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripAccueilOutilsComplements2.Location = New System.Drawing.Point(197, 0)
        Me.ToolStripAccueilOutilsComplements2.Name = "ToolStripAccueilOutilsComplements2"
        Me.ToolStripAccueilOutilsComplements2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStripAccueilOutilsComplements2.Size = New System.Drawing.Size(197, 93)
        Me.ToolStripAccueilOutilsComplements2.TabIndex = 11
        '
        'ToolStripButtonAccueilCalculsPartic
        '
        Me.ToolStripButtonAccueilCalculsPartic.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.ToolStripButtonAccueilCalculsPartic.Image = CType(resources.GetObject("ToolStripButtonAccueilCalculsPartic.Image"), System.Drawing.Image)
        Me.ToolStripButtonAccueilCalculsPartic.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonAccueilCalculsPartic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonAccueilCalculsPartic.Name = "ToolStripButtonAccueilCalculsPartic"
        Me.ToolStripButtonAccueilCalculsPartic.Size = New System.Drawing.Size(195, 24)
        Me.ToolStripButtonAccueilCalculsPartic.Text = "Calculs particuliers"
        '
        'ToolStripDropDownButtonAccueilCompl
        '
        Me.ToolStripDropDownButtonAccueilCompl.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuAccueilOutilsGeometrie, Me.ToolStripMenuAccueilOutilsResistance})
        Me.ToolStripDropDownButtonAccueilCompl.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDropDownButtonAccueilCompl.Image = CType(resources.GetObject("ToolStripDropDownButtonAccueilCompl.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButtonAccueilCompl.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripDropDownButtonAccueilCompl.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButtonAccueilCompl.Name = "ToolStripDropDownButtonAccueilCompl"
        Me.ToolStripDropDownButtonAccueilCompl.Size = New System.Drawing.Size(195, 24)
        Me.ToolStripDropDownButtonAccueilCompl.Text = "Compléments"
        '
        'ToolStripMenuAccueilOutilsGeometrie
        '
        Me.ToolStripMenuAccueilOutilsGeometrie.Name = "ToolStripMenuAccueilOutilsGeometrie"
        Me.ToolStripMenuAccueilOutilsGeometrie.Size = New System.Drawing.Size(150, 26)
        Me.ToolStripMenuAccueilOutilsGeometrie.Text = "géométrie"
        '
        'ToolStripMenuAccueilOutilsResistance
        '
        Me.ToolStripMenuAccueilOutilsResistance.Name = "ToolStripMenuAccueilOutilsResistance"
        Me.ToolStripMenuAccueilOutilsResistance.Size = New System.Drawing.Size(150, 26)
        Me.ToolStripMenuAccueilOutilsResistance.Text = "résistance"
        '
        'ToolStripAccueilOutilsComplements1
        '
        Me.ToolStripAccueilOutilsComplements1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripAccueilOutilsComplements1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripAccueilOutilsComplements1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripAccueilOutilsComplements1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripAccueilOutilsComplements1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonAccueilHauteurDent, Me.ToolStripButtonAccueilRayon_pied, Me.ToolStripButtonAccueilOptionOpti_gs})
        Me.ToolStripAccueilOutilsComplements1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripAccueilOutilsComplements1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripAccueilOutilsComplements1.Name = "ToolStripAccueilOutilsComplements1"
        Me.ToolStripAccueilOutilsComplements1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStripAccueilOutilsComplements1.Size = New System.Drawing.Size(197, 93)
        Me.ToolStripAccueilOutilsComplements1.TabIndex = 10
        '
        'ToolStripButtonAccueilHauteurDent
        '
        Me.ToolStripButtonAccueilHauteurDent.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonAccueilHauteurDent.Image = CType(resources.GetObject("ToolStripButtonAccueilHauteurDent.Image"), System.Drawing.Image)
        Me.ToolStripButtonAccueilHauteurDent.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonAccueilHauteurDent.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonAccueilHauteurDent.Name = "ToolStripButtonAccueilHauteurDent"
        Me.ToolStripButtonAccueilHauteurDent.Size = New System.Drawing.Size(195, 24)
        Me.ToolStripButtonAccueilHauteurDent.Text = "Hauteur dents"
        '
        'ToolStripButtonAccueilRayon_pied
        '
        Me.ToolStripButtonAccueilRayon_pied.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonAccueilRayon_pied.Image = CType(resources.GetObject("ToolStripButtonAccueilRayon_pied.Image"), System.Drawing.Image)
        Me.ToolStripButtonAccueilRayon_pied.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonAccueilRayon_pied.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonAccueilRayon_pied.Name = "ToolStripButtonAccueilRayon_pied"
        Me.ToolStripButtonAccueilRayon_pied.Size = New System.Drawing.Size(195, 24)
        Me.ToolStripButtonAccueilRayon_pied.Text = "rayon de raccordement"
        '
        'ToolStripButtonAccueilOptionOpti_gs
        '
        Me.ToolStripButtonAccueilOptionOpti_gs.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonAccueilOptionOpti_gs.Image = CType(resources.GetObject("ToolStripButtonAccueilOptionOpti_gs.Image"), System.Drawing.Image)
        Me.ToolStripButtonAccueilOptionOpti_gs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonAccueilOptionOpti_gs.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonAccueilOptionOpti_gs.Name = "ToolStripButtonAccueilOptionOpti_gs"
        Me.ToolStripButtonAccueilOptionOpti_gs.Size = New System.Drawing.Size(195, 24)
        Me.ToolStripButtonAccueilOptionOpti_gs.Text = "optimisation gs1 / gs2"
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 2
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel12.Controls.Add(Me.aff1_reference_etage, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.aff1_icone_type_engrenage, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.aff1_type_engrenage, 1, 0)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(147, 2)
        Me.TableLayoutPanel12.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 2
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(209, 93)
        Me.TableLayoutPanel12.TabIndex = 47
        '
        'aff1_reference_etage
        '
        Me.aff1_reference_etage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanel12.SetColumnSpan(Me.aff1_reference_etage, 2)
        Me.aff1_reference_etage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.aff1_reference_etage.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff1_reference_etage.ForeColor = System.Drawing.Color.Black
        Me.aff1_reference_etage.Location = New System.Drawing.Point(2, 70)
        Me.aff1_reference_etage.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.aff1_reference_etage.Name = "aff1_reference_etage"
        Me.aff1_reference_etage.Size = New System.Drawing.Size(205, 23)
        Me.aff1_reference_etage.TabIndex = 51
        Me.aff1_reference_etage.Text = "reference étage"
        Me.aff1_reference_etage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff1_icone_type_engrenage
        '
        Me.aff1_icone_type_engrenage.BackColor = System.Drawing.Color.Transparent
        Me.aff1_icone_type_engrenage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.aff1_icone_type_engrenage.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff1_icone_type_engrenage.Image = CType(resources.GetObject("aff1_icone_type_engrenage.Image"), System.Drawing.Image)
        Me.aff1_icone_type_engrenage.Location = New System.Drawing.Point(2, 0)
        Me.aff1_icone_type_engrenage.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.aff1_icone_type_engrenage.Name = "aff1_icone_type_engrenage"
        Me.aff1_icone_type_engrenage.Size = New System.Drawing.Size(66, 70)
        Me.aff1_icone_type_engrenage.TabIndex = 49
        '
        'aff1_type_engrenage
        '
        Me.aff1_type_engrenage.BackColor = System.Drawing.Color.Transparent
        Me.aff1_type_engrenage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.aff1_type_engrenage.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff1_type_engrenage.Location = New System.Drawing.Point(72, 0)
        Me.aff1_type_engrenage.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.aff1_type_engrenage.Name = "aff1_type_engrenage"
        Me.aff1_type_engrenage.Size = New System.Drawing.Size(135, 70)
        Me.aff1_type_engrenage.TabIndex = 50
        Me.aff1_type_engrenage.Text = "type d'engrenages"
        Me.aff1_type_engrenage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolStripAccueilFichier
        '
        Me.ToolStripAccueilFichier.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripAccueilFichier.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripAccueilFichier.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripAccueilFichier.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripAccueilFichier.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonAccueilOuvrir, Me.ToolStripButtonAccueilEnregistrer})
        Me.ToolStripAccueilFichier.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripAccueilFichier.Location = New System.Drawing.Point(80, 0)
        Me.ToolStripAccueilFichier.Name = "ToolStripAccueilFichier"
        Me.ToolStripAccueilFichier.Size = New System.Drawing.Size(65, 97)
        Me.ToolStripAccueilFichier.TabIndex = 48
        '
        'ToolStripButtonAccueilOuvrir
        '
        Me.ToolStripButtonAccueilOuvrir.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButtonAccueilOuvrir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonAccueilOuvrir.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonAccueilOuvrir.Image = CType(resources.GetObject("ToolStripButtonAccueilOuvrir.Image"), System.Drawing.Image)
        Me.ToolStripButtonAccueilOuvrir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolStripButtonAccueilOuvrir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonAccueilOuvrir.ImageTransparentColor = System.Drawing.Color.Lavender
        Me.ToolStripButtonAccueilOuvrir.Name = "ToolStripButtonAccueilOuvrir"
        Me.ToolStripButtonAccueilOuvrir.Size = New System.Drawing.Size(63, 36)
        Me.ToolStripButtonAccueilOuvrir.Text = "Ouvrir"
        Me.ToolStripButtonAccueilOuvrir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonAccueilEnregistrer
        '
        Me.ToolStripButtonAccueilEnregistrer.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButtonAccueilEnregistrer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonAccueilEnregistrer.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonAccueilEnregistrer.Image = CType(resources.GetObject("ToolStripButtonAccueilEnregistrer.Image"), System.Drawing.Image)
        Me.ToolStripButtonAccueilEnregistrer.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonAccueilEnregistrer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonAccueilEnregistrer.Name = "ToolStripButtonAccueilEnregistrer"
        Me.ToolStripButtonAccueilEnregistrer.Size = New System.Drawing.Size(63, 36)
        Me.ToolStripButtonAccueilEnregistrer.Text = "Enregistrer"
        '
        'LabelAccueilFichier
        '
        Me.LabelAccueilFichier.AutoSize = True
        Me.LabelAccueilFichier.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelAccueilFichier.ForeColor = System.Drawing.Color.Gray
        Me.LabelAccueilFichier.Location = New System.Drawing.Point(82, 97)
        Me.LabelAccueilFichier.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelAccueilFichier.Name = "LabelAccueilFichier"
        Me.LabelAccueilFichier.Size = New System.Drawing.Size(61, 20)
        Me.LabelAccueilFichier.TabIndex = 19
        Me.LabelAccueilFichier.Text = "1000 fichier"
        Me.LabelAccueilFichier.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelAccueilTraces
        '
        Me.LabelAccueilTraces.AutoSize = True
        Me.LabelAccueilTraces.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelAccueilTraces.ForeColor = System.Drawing.Color.Gray
        Me.LabelAccueilTraces.Location = New System.Drawing.Point(687, 97)
        Me.LabelAccueilTraces.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelAccueilTraces.Name = "LabelAccueilTraces"
        Me.LabelAccueilTraces.Size = New System.Drawing.Size(444, 20)
        Me.LabelAccueilTraces.TabIndex = 16
        Me.LabelAccueilTraces.Text = "1300 tracés"
        Me.LabelAccueilTraces.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelAccueilTypeEngrenage
        '
        Me.LabelAccueilTypeEngrenage.AutoSize = True
        Me.LabelAccueilTypeEngrenage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelAccueilTypeEngrenage.ForeColor = System.Drawing.Color.Gray
        Me.LabelAccueilTypeEngrenage.Location = New System.Drawing.Point(147, 97)
        Me.LabelAccueilTypeEngrenage.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelAccueilTypeEngrenage.Name = "LabelAccueilTypeEngrenage"
        Me.LabelAccueilTypeEngrenage.Size = New System.Drawing.Size(209, 20)
        Me.LabelAccueilTypeEngrenage.TabIndex = 14
        Me.LabelAccueilTypeEngrenage.Text = "1100 type d'engrenages"
        Me.LabelAccueilTypeEngrenage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolStripAccueilTraces
        '
        Me.ToolStripAccueilTraces.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripAccueilTraces.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripAccueilTraces.GripMargin = New System.Windows.Forms.Padding(0)
        Me.ToolStripAccueilTraces.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripAccueilTraces.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripAccueilTraces.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonAccueilTraceElement1, Me.ToolStripButtonAccueilTraceElement2, Me.ToolStripButtonAccueilTraceElement3, Me.ToolStripButtonAccueilTraceEngrenement, Me.ToolStripButtonAccueilTrace3D, Me.ToolStripDropDownButtonAccueilTraceAutre, Me.ToolStripSeparator_13})
        Me.ToolStripAccueilTraces.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStripAccueilTraces.Location = New System.Drawing.Point(685, 0)
        Me.ToolStripAccueilTraces.Name = "ToolStripAccueilTraces"
        Me.ToolStripAccueilTraces.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStripAccueilTraces.Size = New System.Drawing.Size(448, 90)
        Me.ToolStripAccueilTraces.TabIndex = 12
        '
        'ToolStripButtonAccueilTraceElement1
        '
        Me.ToolStripButtonAccueilTraceElement1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButtonAccueilTraceElement1.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonAccueilTraceElement1.Image = CType(resources.GetObject("ToolStripButtonAccueilTraceElement1.Image"), System.Drawing.Image)
        Me.ToolStripButtonAccueilTraceElement1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonAccueilTraceElement1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonAccueilTraceElement1.Name = "ToolStripButtonAccueilTraceElement1"
        Me.ToolStripButtonAccueilTraceElement1.Size = New System.Drawing.Size(68, 87)
        Me.ToolStripButtonAccueilTraceElement1.Text = "Pignon"
        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
    End Sub


End Class
