<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frm_resistance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for non-visual components the designer may add. It holds no reference until
    ''' something assigns it, so code that reads it must allow for Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Dim at class level makes this field Private, so only this class can reach it. It starts as
    ''' False until code sets it.
    ''' </summary>
    Dim IsInitializing As Boolean

    Public Sub New()
        IsInitializing = True
        InitializeComponent()
        IsInitializing = False
        ' Set before its window is made: set in Load, Mono made the window again, and the results panels
        ' that Activated showed meanwhile stayed in the first one, never painted (worm and bevel gears).
        MdiParent = MDIdenture
    End Sub

End Class
