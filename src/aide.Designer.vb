Partial Class aide
    Inherits System.Windows.Forms.Form

#Region " Code généré par le Concepteur Windows Form "

    'La méthode substituée Dispose du formulaire pour nettoyer la liste des composants.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub


    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form. 
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    Friend WithEvents regle As System.Windows.Forms.Label
    Friend WithEvents titre As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.regle = New System.Windows.Forms.Label
        Me.titre = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'regle
        '
        Me.regle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.regle.ForeColor = System.Drawing.Color.Navy
        Me.regle.Location = New System.Drawing.Point(72, 112)
        Me.regle.Name = "regle"
        Me.regle.Size = New System.Drawing.Size(416, 168)
        Me.regle.TabIndex = 0
        Me.regle.Text = "La grille de jeu est un carré de neuf cases de côté, subdivisé en autant de carré" & _
        "s identiques, appelés régions. La règle du jeu est simple : chaque ligne, co" & _
        "lonne et région ne doit contenir qu'une seule fois tous les chiffres de un " & _
        "à neuf."
        '
        'titre
        '
        Me.titre.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.titre.Location = New System.Drawing.Point(184, 24)
        Me.titre.Name = "titre"
        Me.titre.Size = New System.Drawing.Size(192, 40)
        Me.titre.TabIndex = 1
        Me.titre.Text = "Regle du jeu"
        '
        'aide
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(600, 382)
        Me.Controls.Add(Me.titre)
        Me.Controls.Add(Me.regle)
        Me.Name = "aide"
        Me.Text = "Regles du jeu"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
