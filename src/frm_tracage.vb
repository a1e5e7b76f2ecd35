' Declares part of a designer-generated Windows Forms form: checkbox, button and numeric controls
' exposed with events, plus drawing fields that include a public buffered graphics context and
' buffer.
Imports System.runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports System.math
Imports System.Drawing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frm_tracage
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' Int16 holds only -32768 to 32767.
    ''' </summary>
    Dim F As Int16
    Dim creux_hf, saillie_ha As Single
    ''' <summary>
    ''' Kept as fields, the context and its buffer outlive any single method call.
    ''' </summary>
    Public currentContext As System.Drawing.BufferedGraphicsContext
    Public dessinBufferred As BufferedGraphics

End Class
