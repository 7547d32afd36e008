<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class infoBdd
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.nb_fonctions = New System.Windows.Forms.Label()
        Me.nb_applications = New System.Windows.Forms.Label()
        Me.nb_tutos = New System.Windows.Forms.Label()
        Me.date_maj = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Fonctions :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Applications :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Tutos :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Dernière synchronisation :"
        '
        'nb_fonctions
        '
        Me.nb_fonctions.AutoSize = True
        Me.nb_fonctions.Location = New System.Drawing.Point(160, 15)
        Me.nb_fonctions.Name = "nb_fonctions"
        Me.nb_fonctions.TabIndex = 4
        '
        'nb_applications
        '
        Me.nb_applications.AutoSize = True
        Me.nb_applications.Location = New System.Drawing.Point(160, 40)
        Me.nb_applications.Name = "nb_applications"
        Me.nb_applications.TabIndex = 5
        '
        'nb_tutos
        '
        Me.nb_tutos.AutoSize = True
        Me.nb_tutos.Location = New System.Drawing.Point(160, 65)
        Me.nb_tutos.Name = "nb_tutos"
        Me.nb_tutos.TabIndex = 6
        '
        'date_maj
        '
        Me.date_maj.AutoSize = True
        Me.date_maj.Location = New System.Drawing.Point(160, 90)
        Me.date_maj.Name = "date_maj"
        Me.date_maj.TabIndex = 7
        '
        'infoBdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(320, 120)
        Me.Controls.Add(Me.date_maj)
        Me.Controls.Add(Me.nb_tutos)
        Me.Controls.Add(Me.nb_applications)
        Me.Controls.Add(Me.nb_fonctions)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "infoBdd"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Informations sur la base"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents nb_fonctions As System.Windows.Forms.Label
    Friend WithEvents nb_applications As System.Windows.Forms.Label
    Friend WithEvents nb_tutos As System.Windows.Forms.Label
    Friend WithEvents date_maj As System.Windows.Forms.Label

End Class
