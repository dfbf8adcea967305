Partial Friend Class accueil
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so methods with a Handles clause on these text boxes get their events;
    ''' being Public, each field can also be read or replaced from outside the form.
    ''' </summary>
    Public WithEvents c28 As System.Windows.Forms.TextBox
    Public WithEvents c27 As System.Windows.Forms.TextBox
    Public WithEvents c26 As System.Windows.Forms.TextBox
    Public WithEvents c25 As System.Windows.Forms.TextBox
    Public WithEvents c23 As System.Windows.Forms.TextBox
    Public WithEvents c21 As System.Windows.Forms.TextBox
    Public WithEvents c19 As System.Windows.Forms.TextBox
    Public WithEvents c18 As System.Windows.Forms.TextBox
    Public WithEvents c17 As System.Windows.Forms.TextBox
End Class
