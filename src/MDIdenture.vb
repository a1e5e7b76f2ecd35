' Main MDI form of the application: it lays out the home and tools toolbars, menus and labels, and
' watches the MDI client area so that each child window added to it is tracked. The constructor
' runs the designer setup, then hooks the MdiClient's ControlAdded event; every child Form then
' records itself on activation. When the user closes the child last recorded as active, the
' handlers raise Activated on the child left in front, unless the main window itself is closing,
' which the fermeture_MDI flag marks.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class MDIdenture
    Inherits System.Windows.Forms.Form

#Region " Code généré par le Concepteur Windows Form "

    ''' <summary>
    ''' Container for designer-created components, used by the designer's disposal code.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Public, so code outside the form can show the open and save dialogs directly.
    ''' </summary>
    Public OpenFileDialog0 As System.Windows.Forms.OpenFileDialog
    Public SaveFileDialog0 As System.Windows.Forms.SaveFileDialog

    Friend WithEvents ToolStripMenuAccueilTracePige2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator_05 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuAccueilTraceGeneration1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuAccueilTraceGeneration2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator_07 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuAccueilTraceMoule1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuAccueilTraceMoule2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator_13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LabelAccueilOutils As System.Windows.Forms.Label
    Friend WithEvents LabelAccueilAnalyses As System.Windows.Forms.Label
    Friend WithEvents ToolStripButtonAccueilEngrenement As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonAccueilResistance As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonAccueilTolerance As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonAccueilControle As System.Windows.Forms.ToolStripButton
    Friend WithEvents LabelAccueilComposants As System.Windows.Forms.Label
    Friend WithEvents ToolStripAccueilComposants As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator_11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonAccueilPignon As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonAccueilRoue As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonAccueilCarter As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator_12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel21 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel22 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents aff2_reference_etage As System.Windows.Forms.Label
    Friend WithEvents aff2_icone_type_engrenage As System.Windows.Forms.Label
    Friend WithEvents aff2_type_engrenage As System.Windows.Forms.Label
    Friend WithEvents LabelOutilsFichier As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuOutilsFichier As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonOutilsOuvrir As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonOutilsEnregistrer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMenuOutilsAide As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonOutilsLogicielPresentation As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonOutilsLogicielUtilisation As System.Windows.Forms.ToolStripButton
    Friend WithEvents LabelOutilsAide As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator_21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonOutilsPreDefinition As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonOutilsTrains As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonOutilsDeports As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonOutilsSimulations As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMenuOutilsMoule As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuOutilsMoule1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuOutilsMoule2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelOutilsTypeEngrenage As System.Windows.Forms.Label
    Friend WithEvents ToolStripButtonOutilsCourbesMatiere As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonOutilsMatiere As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripDropDownButtonQualite As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator_08 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuAccueilTraceOptions3D As ToolStripMenuItem
#End Region

    ''' <summary>
    ''' True only while InitializeComponent runs inside the constructor, letting code reached from
    ''' designer property assignments tell setup from later activity.
    ''' </summary>
    Dim IsInitializing As Boolean

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        ' Raised before InitializeComponent and cleared right after, so the flag covers every
        ' event the designer setup triggers.
        IsInitializing = True
        InitializeComponent()
        IsInitializing = False
        ' Must follow InitializeComponent: the MdiClient exists among Controls only once the form
        ' is an MDI container, and First throws InvalidOperationException when none is found.
        AddHandler Controls.OfType(Of MdiClient)().First().ControlAdded, AddressOf MDIdenture_EnfantAjoute
        ' The relaxed lambda ignores the event arguments; the flag is set on the first FormClosing
        ' of the main window and the constructor does not clear it afterwards.
        AddHandler FormClosing, Sub() fermeture_MDI = True
    End Sub

    ''' <summary>
    ''' The child window last activated. Under Mono the window that comes back to front when another
    ''' closes takes the focus before it is activated, and then counts as active already: its
    ''' Activated, where the pinion, wheel and strength windows recalculate, was not raised.
    ''' </summary>
    Private fenetre_activee As Form
    ''' <summary>True once the main window closes: Mono then closes the children as the user would.</summary>
    Private fermeture_MDI As Boolean

    ''' <summary>
    ''' Each child window records its activation; when the active one is closed while shown, by the
    ''' user or the program and not with the main window, the window left in front is activated if it
    ''' was not.
    ''' </summary>
    Private Sub MDIdenture_EnfantAjoute(ByVal sender As Object, ByVal e As ControlEventArgs)
        ' Controls other than forms can be added to the MdiClient; TryCast yields Nothing for
        ' them, and they are not tracked.
        Dim enfant As Form = TryCast(e.Control, Form)
        If enfant Is Nothing Then Exit Sub
        ' Each lambda captures its own enfant, so every child window carries handlers bound to
        ' itself.
        AddHandler enfant.Activated, Sub() fenetre_activee = enfant
        ' A hidden child that is closing and was the tracked window is forgotten, so its later
        ' FormClosed does not trigger a reactivation.
        AddHandler enfant.FormClosing, Sub() If Not enfant.Visible AndAlso enfant Is fenetre_activee Then fenetre_activee = Nothing
        AddHandler enfant.FormClosed, Sub(s As Object, a As FormClosedEventArgs)
                                          ' Example: children A and B are open and B is active.
                                          ' The user closes B, and A comes to the front without
                                          ' raising Activated, so fenetre_activee is still B.
                                          ' Every test passes, and A is activated by hand. Had A
                                          ' raised Activated on its own, fenetre_activee would
                                          ' already be A and nothing would run.
                                          If a.CloseReason = CloseReason.UserClosing AndAlso Not fermeture_MDI AndAlso enfant Is fenetre_activee AndAlso ActiveMdiChild IsNot Nothing AndAlso ActiveMdiChild IsNot enfant Then
                                              GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ActiveMdiChild, New Object() {EventArgs.Empty})
                                          End If
                                      End Sub
    End Sub
    Dim frm_actif As Object
    Dim F As Short
End Class
