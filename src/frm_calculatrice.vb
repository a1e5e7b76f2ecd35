''' <summary>
''' Implements a four-operation calculator form whose single display box holds the current entry.
''' Digit buttons add characters to the display. An operator button or keypad key reads the display
''' into the shared value nombre1 through F_ContValNum and records the pending operation in
''' operateur. The equals handler then reads the second value into nombre2, applies the recorded
''' operation and writes the result back to the display. Operations work strictly in pairs: an
''' operator must be chosen before equals, and equals clears the pending operation.
''' </summary>
Friend Class frm_calculatrice
    
    Dim operateur As String
    Dim signe As String
    
    Private Sub frm_calculatrice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Takes its icon and background colour from MDIdenture so this form looks the same as
        ' MDIdenture.
        Me.Icon = MDIdenture.Icon
        Me.BackColor = MDIdenture.BackColor

        Me.signe = "+"
        Me.Affichage.Focus()

    End Sub

    Private Sub frm_calculatrice_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Calls MDIdenture.clean_affichage_info each time this form gains focus, not only when it
        ' first loads.
        MDIdenture.clean_affichage_info(Nothing, New System.EventArgs())
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Me.Close()
    End Sub

    Private Sub EntreeValeurSouris(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles Number_7.Click, Number_8.Click, Number_9.Click, Number_6.Click, Number_5.Click, Number_4.Click, Number_3.Click, Number_2.Click, Number_1.Click, Number_0.Click, Virgule.Click
        ' Finds the clicked control by comparing its Name, read late-bound from sender, with each
        ' button's Name. A sender that matches no button adds nothing.
        Dim index As Object = sender.Name

        If index = Number_0.Name Then
            Affichage.Text &= "0"
        ElseIf index = Number_1.Name Then
            Affichage.Text &= "1"
        ElseIf index = Number_2.Name Then
            Affichage.Text &= "2"
        ElseIf index = Number_3.Name Then
            Affichage.Text &= "3"
        ElseIf index = Number_4.Name Then
            Affichage.Text &= "4"
        ElseIf index = Number_5.Name Then
            Affichage.Text &= "5"
        ElseIf index = Number_6.Name Then
            Affichage.Text &= "6"
        ElseIf index = Number_7.Name Then
            Affichage.Text &= "7"
        ElseIf index = Number_8.Name Then
            Affichage.Text &= "8"
        ElseIf index = Number_9.Name Then
            Affichage.Text &= "9"
        ElseIf index = Virgule.Name Then
            ' The Virgule button always adds a period as the decimal separator.
            Affichage.Text &= "."
        End If

    End Sub

    Private Sub EntreeValeurClavier(ByVal sender As System.Object, ByVal EventArgs As System.Windows.Forms.KeyEventArgs) Handles Affichage.KeyDown

        ' Keypad operator keys store the first value and the operation the same way the matching
        ' buttons do, then empty the display.
        Select Case EventArgs.KeyCode

            Case Keys.Add
                nombre1 = F_ContValNum(Affichage.Text, Affichage)
                Me.operateur = "plus"
                Affichage.Text = ""

            Case Keys.Subtract
                nombre1 = F_ContValNum(Affichage.Text, Affichage)
                Me.operateur = "moins"
                Affichage.Text = ""

            Case Keys.Multiply
                nombre1 = F_ContValNum(Affichage.Text, Affichage)
                Me.operateur = "mult"
                Affichage.Text = ""

            Case Keys.Divide
                nombre1 = F_ContValNum(Affichage.Text, Affichage)
                Me.operateur = "divi"
                Affichage.Text = ""

            Case Keys.Enter
                ' Enter and Delete call the equals and cancel handlers directly, so the keyboard
                ' and the mouse share the same logic.
                Operateur_egal_Click(Nothing, New System.EventArgs())

            Case Keys.Delete
                Cancel_Click(Nothing, New System.EventArgs())

            Case Keys.Separator

            Case Keys.Decimal

        End Select


    End Sub

    Private Sub Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cancel.Click
        ' Only the display is cleared. nombre1 and operateur keep their values, so a pending
        ' operation is still there after a cancel.
        Me.Affichage.Text = ""
        Me.Affichage.Focus()
    End Sub

    Private Sub Operateur_plus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Operateur_plus.Click
        nombre1 = F_ContValNum(Affichage.Text, Affichage)
        Me.operateur = "plus"
        ' The sign stays in the display ahead of the second operand's digits, and
        ' Operateur_egal_Click removes it before reading the value.
        Me.Affichage.Text = "+"
        Me.Affichage.Focus()
    End Sub

    Private Sub Operateur_moins_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Operateur_moins.Click
        nombre1 = F_ContValNum(Affichage.Text, Affichage)
        Me.operateur = "moins"
        Me.Affichage.Text = "-"
        Me.Affichage.Focus()
    End Sub

    Private Sub Operateur_multiplie_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Operateur_multiplie.Click
        nombre1 = F_ContValNum(Affichage.Text, Affichage)
        Me.operateur = "mult"
        Me.Affichage.Text = "*"
        Me.Affichage.Focus()
    End Sub

    Private Sub Operateur_divise_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Operateur_divise.Click
        nombre1 = F_ContValNum(Affichage.Text, Affichage)
        Me.operateur = "divi"
        Me.Affichage.Text = "/"
        Me.Affichage.Focus()
    End Sub

    Private Sub Operateur_egal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Operateur_egal.Click
        ' Drops the first character, which by this point is the operator sign left in the display.
        ' Nothing is dropped from an empty display or when no operation is pending.
        If Me.operateur <> "" AndAlso Len(Me.Affichage.Text) > 0 Then
            Me.Affichage.Text = Microsoft.VisualBasic.Right(Me.Affichage.Text, Len(Me.Affichage.Text) - 1)
        End If
        ' Example: pressing 7, the plus button, then 3 leaves "+3" in the display. The sign is
        ' removed, nombre2 becomes 3 and the display shows 10.
        nombre2 = F_ContValNum(Affichage.Text, Affichage)

        ' If no operator was picked, operateur is Nothing, no branch matches and the display keeps
        ' its text.
        If Me.operateur = "plus" Then
            ' The numeric result is converted to text implicitly when it is assigned to the
            ' display.
            Me.Affichage.Text = nombre1 + nombre2
        End If
        If Me.operateur = "moins" Then
            Me.Affichage.Text = nombre1 - nombre2
        End If
        If Me.operateur = "mult" Then
            Me.Affichage.Text = nombre1 * nombre2
        End If
        If Me.operateur = "divi" Then
            Me.Affichage.Text = nombre1 / nombre2
        End If
        ' Clearing operateur makes a second press of equals skip the character drop, because VB
        ' compares Nothing as equal to an empty string.
        Me.operateur = Nothing
    End Sub
End Class
