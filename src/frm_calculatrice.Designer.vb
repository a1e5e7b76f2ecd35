<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_calculatrice
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Command1 = New System.Windows.Forms.Button
        Me.Number_7 = New System.Windows.Forms.Button
        Me.Number_8 = New System.Windows.Forms.Button
        Me.Number_9 = New System.Windows.Forms.Button
        Me.Cancel = New System.Windows.Forms.Button
        Me.Number_4 = New System.Windows.Forms.Button
        Me.Number_5 = New System.Windows.Forms.Button
        Me.Number_6 = New System.Windows.Forms.Button
        Me.Operateur_plus = New System.Windows.Forms.Button
        Me.Operateur_moins = New System.Windows.Forms.Button
        Me.Number_1 = New System.Windows.Forms.Button
        Me.Number_2 = New System.Windows.Forms.Button
        Me.Number_3 = New System.Windows.Forms.Button
        Me.Operateur_multiplie = New System.Windows.Forms.Button
        Me.Operateur_divise = New System.Windows.Forms.Button
        Me.Number_0 = New System.Windows.Forms.Button
        Me.Virgule = New System.Windows.Forms.Button
        Me.Operateur_egal = New System.Windows.Forms.Button
        Me.Affichage = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.Color.Transparent
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(70, 340)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(100, 40)
        Me.Command1.TabIndex = 19
        Me.Command1.Text = "Fermer"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Number_7
        '
        Me.Number_7.BackColor = System.Drawing.Color.Transparent
        Me.Number_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Number_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Number_7.Location = New System.Drawing.Point(20, 50)
        Me.Number_7.Name = "Number_7"
        Me.Number_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Number_7.Size = New System.Drawing.Size(40, 40)
        Me.Number_7.TabIndex = 7
        Me.Number_7.Text = "7"
        Me.Number_7.UseVisualStyleBackColor = False
        '
        'Number_8
        '
        Me.Number_8.BackColor = System.Drawing.Color.Transparent
        Me.Number_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Number_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Number_8.Location = New System.Drawing.Point(70, 50)
        Me.Number_8.Name = "Number_8"
        Me.Number_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Number_8.Size = New System.Drawing.Size(40, 40)
        Me.Number_8.TabIndex = 8
        Me.Number_8.Text = "8"
        Me.Number_8.UseVisualStyleBackColor = False
        '
        'Number_9
        '
        Me.Number_9.BackColor = System.Drawing.Color.Transparent
        Me.Number_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Number_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Number_9.Location = New System.Drawing.Point(120, 50)
        Me.Number_9.Name = "Number_9"
        Me.Number_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Number_9.Size = New System.Drawing.Size(40, 40)
        Me.Number_9.TabIndex = 9
        Me.Number_9.Text = "9"
        Me.Number_9.UseVisualStyleBackColor = False
        '
        'Cancel
        '
        Me.Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Cancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cancel.Location = New System.Drawing.Point(20, 250)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cancel.Size = New System.Drawing.Size(90, 40)
        Me.Cancel.TabIndex = 10
        Me.Cancel.Text = "C"
        Me.Cancel.UseVisualStyleBackColor = False
        '
        'Number_4
        '
        Me.Number_4.BackColor = System.Drawing.Color.Transparent
        Me.Number_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Number_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Number_4.Location = New System.Drawing.Point(20, 100)
        Me.Number_4.Name = "Number_4"
        Me.Number_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Number_4.Size = New System.Drawing.Size(40, 40)
        Me.Number_4.TabIndex = 4
        Me.Number_4.Text = "4"
        Me.Number_4.UseVisualStyleBackColor = False
        '
        'Number_5
        '
        Me.Number_5.BackColor = System.Drawing.Color.Transparent
        Me.Number_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Number_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Number_5.Location = New System.Drawing.Point(70, 100)
        Me.Number_5.Name = "Number_5"
        Me.Number_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Number_5.Size = New System.Drawing.Size(40, 40)
        Me.Number_5.TabIndex = 5
        Me.Number_5.Text = "5"
        Me.Number_5.UseVisualStyleBackColor = False
        '
        'Number_6
        '
        Me.Number_6.BackColor = System.Drawing.Color.Transparent
        Me.Number_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Number_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Number_6.Location = New System.Drawing.Point(120, 100)
        Me.Number_6.Name = "Number_6"
        Me.Number_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Number_6.Size = New System.Drawing.Size(40, 40)
        Me.Number_6.TabIndex = 6
        Me.Number_6.Text = "6"
        Me.Number_6.UseVisualStyleBackColor = False
        '
        'Operateur_plus
        '
        Me.Operateur_plus.BackColor = System.Drawing.Color.Transparent
        Me.Operateur_plus.Cursor = System.Windows.Forms.Cursors.Default
        Me.Operateur_plus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Operateur_plus.Location = New System.Drawing.Point(180, 200)
        Me.Operateur_plus.Name = "Operateur_plus"
        Me.Operateur_plus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Operateur_plus.Size = New System.Drawing.Size(40, 40)
        Me.Operateur_plus.TabIndex = 12
        Me.Operateur_plus.Text = "+"
        Me.Operateur_plus.UseVisualStyleBackColor = False
        '
        'Operateur_moins
        '
        Me.Operateur_moins.BackColor = System.Drawing.Color.Transparent
        Me.Operateur_moins.Cursor = System.Windows.Forms.Cursors.Default
        Me.Operateur_moins.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Operateur_moins.Location = New System.Drawing.Point(180, 150)
        Me.Operateur_moins.Name = "Operateur_moins"
        Me.Operateur_moins.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Operateur_moins.Size = New System.Drawing.Size(40, 40)
        Me.Operateur_moins.TabIndex = 13
        Me.Operateur_moins.Text = "-"
        Me.Operateur_moins.UseVisualStyleBackColor = False
        '
        'Number_1
        '
        Me.Number_1.BackColor = System.Drawing.Color.Transparent
        Me.Number_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Number_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Number_1.Location = New System.Drawing.Point(20, 150)
        Me.Number_1.Name = "Number_1"
        Me.Number_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Number_1.Size = New System.Drawing.Size(40, 40)
        Me.Number_1.TabIndex = 1
        Me.Number_1.Text = "1"
        Me.Number_1.UseVisualStyleBackColor = False
        '
        'Number_2
        '
        Me.Number_2.BackColor = System.Drawing.Color.Transparent
        Me.Number_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Number_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Number_2.Location = New System.Drawing.Point(70, 150)
        Me.Number_2.Name = "Number_2"
        Me.Number_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Number_2.Size = New System.Drawing.Size(40, 40)
        Me.Number_2.TabIndex = 2
        Me.Number_2.Text = "2"
        Me.Number_2.UseVisualStyleBackColor = False
        '
        'Number_3
        '
        Me.Number_3.BackColor = System.Drawing.Color.Transparent
        Me.Number_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Number_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Number_3.Location = New System.Drawing.Point(120, 150)
        Me.Number_3.Name = "Number_3"
        Me.Number_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Number_3.Size = New System.Drawing.Size(40, 40)
        Me.Number_3.TabIndex = 3
        Me.Number_3.Text = "3"
        Me.Number_3.UseVisualStyleBackColor = False
        '
        'Operateur_multiplie
        '
        Me.Operateur_multiplie.BackColor = System.Drawing.Color.Transparent
        Me.Operateur_multiplie.Cursor = System.Windows.Forms.Cursors.Default
        Me.Operateur_multiplie.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Operateur_multiplie.Location = New System.Drawing.Point(180, 100)
        Me.Operateur_multiplie.Name = "Operateur_multiplie"
        Me.Operateur_multiplie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Operateur_multiplie.Size = New System.Drawing.Size(40, 40)
        Me.Operateur_multiplie.TabIndex = 14
        Me.Operateur_multiplie.Text = "X"
        Me.Operateur_multiplie.UseVisualStyleBackColor = False
        '
        'Operateur_divise
        '
        Me.Operateur_divise.BackColor = System.Drawing.Color.Transparent
        Me.Operateur_divise.Cursor = System.Windows.Forms.Cursors.Default
        Me.Operateur_divise.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Operateur_divise.Location = New System.Drawing.Point(180, 50)
        Me.Operateur_divise.Name = "Operateur_divise"
        Me.Operateur_divise.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Operateur_divise.Size = New System.Drawing.Size(40, 40)
        Me.Operateur_divise.TabIndex = 15
        Me.Operateur_divise.Text = "/"
        Me.Operateur_divise.UseVisualStyleBackColor = False
        '
        'Number_0
        '
        Me.Number_0.BackColor = System.Drawing.Color.Transparent
        Me.Number_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Number_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Number_0.Location = New System.Drawing.Point(20, 200)
        Me.Number_0.Name = "Number_0"
        Me.Number_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Number_0.Size = New System.Drawing.Size(90, 40)
        Me.Number_0.TabIndex = 0
        Me.Number_0.Text = "0"
        Me.Number_0.UseVisualStyleBackColor = False
        '
        'Virgule
        '
        Me.Virgule.BackColor = System.Drawing.Color.Transparent
        Me.Virgule.Cursor = System.Windows.Forms.Cursors.Default
        Me.Virgule.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Virgule.Location = New System.Drawing.Point(120, 200)
        Me.Virgule.Name = "Virgule"
        Me.Virgule.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Virgule.Size = New System.Drawing.Size(40, 40)
        Me.Virgule.TabIndex = 17
        Me.Virgule.Text = " ."
        Me.Virgule.UseVisualStyleBackColor = False
        '
        'Operateur_egal
        '
        Me.Operateur_egal.BackColor = System.Drawing.Color.Transparent
        Me.Operateur_egal.Cursor = System.Windows.Forms.Cursors.Default
        Me.Operateur_egal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Operateur_egal.Location = New System.Drawing.Point(120, 250)
        Me.Operateur_egal.Name = "Operateur_egal"
        Me.Operateur_egal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Operateur_egal.Size = New System.Drawing.Size(100, 40)
        Me.Operateur_egal.TabIndex = 16
        Me.Operateur_egal.Text = "="
        Me.Operateur_egal.UseVisualStyleBackColor = False
        '
        'Affichage
        '
        Me.Affichage.BackColor = System.Drawing.Color.Yellow
        Me.Affichage.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Affichage.ForeColor = System.Drawing.Color.Blue
        Me.Affichage.Location = New System.Drawing.Point(20, 10)
        Me.Affichage.Name = "Affichage"
        Me.Affichage.Size = New System.Drawing.Size(200, 34)
        Me.Affichage.TabIndex = 0
        Me.Affichage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frm_calculatrice
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(242, 403)
        Me.Controls.Add(Me.Affichage)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Number_7)
        Me.Controls.Add(Me.Number_8)
        Me.Controls.Add(Me.Number_9)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.Number_4)
        Me.Controls.Add(Me.Number_5)
        Me.Controls.Add(Me.Number_6)
        Me.Controls.Add(Me.Operateur_plus)
        Me.Controls.Add(Me.Operateur_moins)
        Me.Controls.Add(Me.Number_1)
        Me.Controls.Add(Me.Number_2)
        Me.Controls.Add(Me.Number_3)
        Me.Controls.Add(Me.Operateur_multiplie)
        Me.Controls.Add(Me.Operateur_divise)
        Me.Controls.Add(Me.Number_0)
        Me.Controls.Add(Me.Virgule)
        Me.Controls.Add(Me.Operateur_egal)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(387, 244)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_calculatrice"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Affichage As System.Windows.Forms.TextBox
    Private WithEvents Command1 As System.Windows.Forms.Button
    Private WithEvents Number_7 As System.Windows.Forms.Button
    Private WithEvents Number_8 As System.Windows.Forms.Button
    Private WithEvents Number_9 As System.Windows.Forms.Button
    Private WithEvents Cancel As System.Windows.Forms.Button
    Private WithEvents Number_4 As System.Windows.Forms.Button
    Private WithEvents Number_5 As System.Windows.Forms.Button
    Private WithEvents Number_6 As System.Windows.Forms.Button
    Private WithEvents Operateur_plus As System.Windows.Forms.Button
    Private WithEvents Operateur_moins As System.Windows.Forms.Button
    Private WithEvents Number_1 As System.Windows.Forms.Button
    Private WithEvents Number_2 As System.Windows.Forms.Button
    Private WithEvents Number_3 As System.Windows.Forms.Button
    Private WithEvents Operateur_multiplie As System.Windows.Forms.Button
    Private WithEvents Operateur_divise As System.Windows.Forms.Button
    Private WithEvents Number_0 As System.Windows.Forms.Button
    Private WithEvents Virgule As System.Windows.Forms.Button
    Private WithEvents Operateur_egal As System.Windows.Forms.Button
End Class
