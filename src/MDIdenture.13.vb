Imports System.Math
Imports System.Drawing
Imports Microsoft.VisualBasic.Strings

Partial Public Class MDIdenture
    Inherits System.Windows.Forms.Form

#Region "Partie Affectations graphiques du train"
    'Si le bouton est avec "<<" le label contient une image "<"
    'Si le bouton est avec ">>" le label contient une image ">"
    Public Sub Afficher_Cacher_MenuTrain(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button000.Click, Label000.Click
        ' The button text is the only record of the panel state: "<<" means expanded, so renaming
        ' it breaks the toggle.
        If Me.Button000.Text = "<<" Then
            Me.TableLayoutPanel_001.ColumnStyles(1).Width = 0
            Me.TableLayoutPanel_001.Width = 100

            Me.Button000.Text = ">>"
            Me.Label000.Image = My.Resources.fleche_droite
        Else
            Me.TableLayoutPanel_001.ColumnStyles(1).Width = 250
            ' 350 is the 250 column plus the 100 left when collapsed.
            Me.TableLayoutPanel_001.Width = 350
            Me.Button000.Text = "<<"
            Me.Label000.Image = My.Resources.fleche_gauche
        End If
        ' Changing the panel width does not raise the form's Resize, so the layout is redone by
        ' hand.
        Call MDIdenture_Resize(Nothing, New System.EventArgs)
    End Sub
#End Region

End Class
