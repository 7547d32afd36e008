<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rechercher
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
        Me.texte = New System.Windows.Forms.TextBox()
        Me.lancer = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'texte
        '
        Me.texte.Location = New System.Drawing.Point(12, 14)
        Me.texte.Name = "texte"
        Me.texte.Size = New System.Drawing.Size(200, 20)
        Me.texte.TabIndex = 0
        '
        'lancer
        '
        Me.lancer.Location = New System.Drawing.Point(220, 12)
        Me.lancer.Name = "lancer"
        Me.lancer.Size = New System.Drawing.Size(80, 23)
        Me.lancer.TabIndex = 1
        Me.lancer.Text = "Rechercher"
        '
        'rechercher
        '
        Me.AcceptButton = Me.lancer
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(312, 48)
        Me.Controls.Add(Me.lancer)
        Me.Controls.Add(Me.texte)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rechercher"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rechercher"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents texte As System.Windows.Forms.TextBox
    Friend WithEvents lancer As System.Windows.Forms.Button

End Class
