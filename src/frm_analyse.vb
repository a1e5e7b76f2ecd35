<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frm_analyse
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' True only while InitializeComponent runs. Code that reacts to control events can test it to
    ''' tell values set by the designer from user changes. For example, setting a RadioButton's
    ''' Checked raises CheckedChanged during setup.
    ''' </summary>
    Dim IsInitializing As Boolean

    ''' <summary>
    ''' Marked as non-user code so the debugger steps over it when only user code is debugged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Sub New()
        ' Must be set before InitializeComponent and cleared only after it returns. Otherwise
        ' events raised while the controls are being built would see False.
        IsInitializing = True
        ' Cet appel est requis par le concepteur.
        InitializeComponent()
        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().
        IsInitializing = False
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is False when called from the finalizer. Other managed objects may already be
        ' finalized then, so components is released only on an explicit Dispose.
        If Disposing Then
            ' components stays Nothing when the designer placed no non-visual components, so it is
            ' tested before use.
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        ' Runs on both paths and after the component list is released. The base Form disposes its
        ' child controls and window handle here.
        MyBase.Dispose(Disposing)
    End Sub
End Class
