' Partial Windows Forms form class, marked as designer-maintained, that declares one button, two
' panels, an initialization flag and twelve string fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_controle
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to this button's events through Handles clauses.
    ''' </summary>
    Friend WithEvents Button_4 As Button
    ''' <summary>
    ''' Declared as Panel, not GroupBox, so it draws no caption.
    ''' </summary>
    Friend WithEvents GroupBox61 As Panel
    Friend WithEvents GroupBox62 As Panel

#Region " Variables locales "

    '///*****///
    ' Liste des variables local

    Private IsInitializing As Boolean

    ''' <summary>
    ''' Twelve separate String fields, not an array, so each is read by name.
    ''' </summary>
    Private index_information1 As String
    Private index_information2 As String
    Private index_information3 As String
    Private index_information4 As String
    Private index_information5 As String
    Private index_information6 As String
    Private index_information7 As String
    Private index_information8 As String
    Private index_information9 As String
    Private index_information10 As String
    Private index_information11 As String
    Private index_information12 As String

#End Region
End Class
