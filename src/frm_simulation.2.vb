' Declares part of a form that is shown as a child window inside MDIdenture and resets its scale
' and display each time it becomes active. Loading attaches the form to that parent and gives the
' form and two track bars the parent's background colour. Activation clears the parent's info
' display, fixes two scale factors, then calls the drawing, text and value-initialising routines
' in that order. Deactivation returns the tab control to its first page.
Option Strict Off
Option Explicit On
Partial Friend Class frm_simulation
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Controls are declared WithEvents so that handler methods can attach to their events through
	''' Handles clauses; being Public, they can also be read or set from other forms.
	''' </summary>
	Public WithEvents Check4_8 As System.Windows.Forms.CheckBox
	Public WithEvents Shape4_82 As System.Windows.Forms.Label
	Public WithEvents Shape4_1 As System.Windows.Forms.Label
	Public WithEvents Shape4_81 As System.Windows.Forms.Label
	Public WithEvents Check4_5 As System.Windows.Forms.CheckBox
	Public WithEvents Check4_11 As System.Windows.Forms.CheckBox
	Public WithEvents Shape4_2 As System.Windows.Forms.Label
	Public WithEvents Shape4_92 As System.Windows.Forms.Label
	Public WithEvents Shape4_5 As System.Windows.Forms.Label
	Public WithEvents Check4_10 As System.Windows.Forms.CheckBox
	Public WithEvents Shape4_31 As System.Windows.Forms.Label
	Public WithEvents Shape4_91 As System.Windows.Forms.Label
	Public WithEvents Check4_0 As System.Windows.Forms.CheckBox
	Public WithEvents Check4_9 As System.Windows.Forms.CheckBox
	Public WithEvents Check4_4 As System.Windows.Forms.CheckBox
	Public WithEvents Shape4_101 As System.Windows.Forms.Label
	Public WithEvents Shape4_7 As System.Windows.Forms.Label
	Public WithEvents Shape4_41 As System.Windows.Forms.Label
	Public WithEvents Check4_12 As System.Windows.Forms.CheckBox
	Public WithEvents Check4_3 As System.Windows.Forms.CheckBox
	Public WithEvents Shape4_6 As System.Windows.Forms.Label
	Public WithEvents Shape4_32 As System.Windows.Forms.Label
	Public WithEvents Check4_7 As System.Windows.Forms.CheckBox
	Public WithEvents Check4_2 As System.Windows.Forms.CheckBox
	Public WithEvents Check4_6 As System.Windows.Forms.CheckBox
	Public WithEvents Shape4_42 As System.Windows.Forms.Label
	Public WithEvents Check4_1 As System.Windows.Forms.CheckBox
	Public WithEvents Shape4_111 As System.Windows.Forms.Label
	Public WithEvents Shape3_111 As System.Windows.Forms.Label
	Public WithEvents affichage_texte1_3420 As System.Windows.Forms.Label
	Public WithEvents Label2_4 As System.Windows.Forms.Label
	Public WithEvents Label2_7 As System.Windows.Forms.Label
	Public WithEvents Label2_6 As System.Windows.Forms.Label
	Public WithEvents Label2_3 As System.Windows.Forms.Label
	Public WithEvents Label2_2 As System.Windows.Forms.Label
	Public WithEvents Label2_1 As System.Windows.Forms.Label
	Public WithEvents Label2_5 As System.Windows.Forms.Label
	Public WithEvents Label2_71 As System.Windows.Forms.Label
	Public WithEvents Label2_9 As System.Windows.Forms.Label
	Public WithEvents Label2_8 As System.Windows.Forms.Label
	Public WithEvents Label2_81 As System.Windows.Forms.Label
	Public WithEvents Label2_91 As System.Windows.Forms.Label
	Public WithEvents aff_limite_interference As System.Windows.Forms.TextBox

#Region "Windows Form Designer generated code "
	Private Sub frm_simulation_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Setting MdiParent makes the form appear inside the parent's client area rather than as a
		' separate top-level window.
		Me.MdiParent = MDIdenture
		Me.BackColor = MDIdenture.BackColor
        TrackBar1.BackColor = MDIdenture.BackColor
        TrackBar2.BackColor = MDIdenture.BackColor
	End Sub
#End Region 

    Private Sub frm_simulation_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Passing Nothing and a new EventArgs lets a handler-style routine be called directly,
        ' without a real sender.
        MDIdenture.clean_affichage_info(Nothing, New System.EventArgs())
        ' scaY is derived from scaX, so with scaX = 10 it becomes 1; both are overwritten on every
        ' activation, whatever they held before.
        scaX = 10.0#
        scaY = scaX / 10.0#
        affichage_elements()
        affichage_texte()
        ' InitValeursFeuilles is also called like an event handler, with no sender, and only after
        ' the display routines have run.
        InitValeursFeuilles(Nothing, New System.EventArgs())
    End Sub

    Private Sub frm_simulation_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Index 0 selects the first tab page, so the form shows that page when it is next
        ' activated.
        TabControl1.SelectedIndex = 0
    End Sub
End Class
