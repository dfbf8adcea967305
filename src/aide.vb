''' <summary>
''' Help window that only displays the rule text laid out in its designer.
''' </summary>
Public Class aide

    Public Sub New()
        MyBase.New()

        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()

        'Ajoutez le code du constructeur après l'appel à InitializeComponent

    End Sub

End Class
