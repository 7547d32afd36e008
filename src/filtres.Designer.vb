<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class filtres
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.niv1 = New System.Windows.Forms.ComboBox()
        Me.niv2 = New System.Windows.Forms.ComboBox()
        Me.niv3 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.afficher = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(174, 152)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Annuler"
        '
        'niv1
        '
        Me.niv1.FormattingEnabled = True
        Me.niv1.Items.AddRange(New Object() {"Fonctions", "Applications", "Tutos"})
        Me.niv1.Location = New System.Drawing.Point(28, 33)
        Me.niv1.Name = "niv1"
        Me.niv1.Size = New System.Drawing.Size(163, 21)
        Me.niv1.TabIndex = 1
        '
        'niv2
        '
        Me.niv2.FormattingEnabled = True
        Me.niv2.Location = New System.Drawing.Point(28, 73)
        Me.niv2.Name = "niv2"
        Me.niv2.Size = New System.Drawing.Size(181, 21)
        Me.niv2.TabIndex = 2
        '
        'niv3
        '
        Me.niv3.FormattingEnabled = True
        Me.niv3.Location = New System.Drawing.Point(28, 113)
        Me.niv3.Name = "niv3"
        Me.niv3.Size = New System.Drawing.Size(181, 21)
        Me.niv3.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(25, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Filtre niveau 1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(25, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Filtre niveau 2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(25, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Filtre niveau 3"
        '
        'afficher
        '
        Me.afficher.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.afficher.Location = New System.Drawing.Point(101, 152)
        Me.afficher.Name = "afficher"
        Me.afficher.Size = New System.Drawing.Size(67, 23)
        Me.afficher.TabIndex = 7
        Me.afficher.Text = "Afficher"
        '
        'filtres
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(286, 190)
        Me.Controls.Add(Me.afficher)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.niv3)
        Me.Controls.Add(Me.niv2)
        Me.Controls.Add(Me.niv1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "filtres"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Création / Modification filtre"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents niv1 As System.Windows.Forms.ComboBox
    Friend WithEvents niv2 As System.Windows.Forms.ComboBox
    Friend WithEvents niv3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents afficher As System.Windows.Forms.Button

End Class
