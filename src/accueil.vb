' Declares the program's main Windows Forms window: many text boxes, four buttons, four radio
' buttons with a group box, eight labels, form-level working variables, and nine-slot arrays of
' cellule, region, ligne and colonne. Main starts the message loop on a new instance. The
' constructor records a shared default instance before calling InitializeComponent. Dispose
' releases the components container and then defers to the base form. Option Strict Off lets this
' file use late binding and implicit narrowing conversions.
Option Strict Off
Option Explicit On
Partial Friend Class accueil
    Inherits System.Windows.Forms.Form

#Region "Déclaration des objets formulaire"

#Region "Déclaration des objets texte"

    ''' <summary>
    ''' Each WithEvents field holds Nothing until a control is assigned to it, so no Handles-based
    ''' event handler can run for that box before then.
    ''' </summary>
    Public WithEvents c32 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Public visibility lets any code holding a form instance reach these buttons directly.
    ''' </summary>
    Public WithEvents cmdquit As System.Windows.Forms.Button
    Public WithEvents cmdsoluce As System.Windows.Forms.Button
    Public WithEvents cmdaide As System.Windows.Forms.Button
    Public WithEvents cmdnew As System.Windows.Forms.Button
    Public WithEvents c99 As System.Windows.Forms.TextBox
    Public WithEvents c98 As System.Windows.Forms.TextBox
    Public WithEvents c97 As System.Windows.Forms.TextBox
    Public WithEvents c96 As System.Windows.Forms.TextBox
    Public WithEvents c95 As System.Windows.Forms.TextBox
    Public WithEvents c92 As System.Windows.Forms.TextBox
    Public WithEvents c94 As System.Windows.Forms.TextBox
    Public WithEvents c93 As System.Windows.Forms.TextBox
    Public WithEvents c91 As System.Windows.Forms.TextBox
    Public WithEvents c89 As System.Windows.Forms.TextBox
    Public WithEvents c88 As System.Windows.Forms.TextBox
    Public WithEvents c87 As System.Windows.Forms.TextBox
    Public WithEvents c86 As System.Windows.Forms.TextBox
    Public WithEvents c85 As System.Windows.Forms.TextBox
    Public WithEvents c82 As System.Windows.Forms.TextBox
    Public WithEvents c84 As System.Windows.Forms.TextBox
    Public WithEvents c83 As System.Windows.Forms.TextBox
    Public WithEvents c81 As System.Windows.Forms.TextBox
    Public WithEvents c79 As System.Windows.Forms.TextBox
    Public WithEvents c78 As System.Windows.Forms.TextBox
    Public WithEvents c77 As System.Windows.Forms.TextBox
    Public WithEvents c22 As System.Windows.Forms.TextBox
    Public WithEvents c76 As System.Windows.Forms.TextBox
    Public WithEvents c75 As System.Windows.Forms.TextBox
    Public WithEvents c72 As System.Windows.Forms.TextBox
    Public WithEvents c74 As System.Windows.Forms.TextBox
    Public WithEvents c73 As System.Windows.Forms.TextBox
    Public WithEvents c71 As System.Windows.Forms.TextBox
    Public WithEvents c69 As System.Windows.Forms.TextBox
    Public WithEvents c68 As System.Windows.Forms.TextBox
    Public WithEvents c67 As System.Windows.Forms.TextBox
    Public WithEvents c66 As System.Windows.Forms.TextBox
    Public WithEvents c65 As System.Windows.Forms.TextBox
    Public WithEvents c62 As System.Windows.Forms.TextBox
    Public WithEvents c64 As System.Windows.Forms.TextBox
    Public WithEvents c63 As System.Windows.Forms.TextBox
    Public WithEvents c61 As System.Windows.Forms.TextBox
    Public WithEvents c59 As System.Windows.Forms.TextBox
    Public WithEvents c58 As System.Windows.Forms.TextBox
    Public WithEvents c57 As System.Windows.Forms.TextBox
    Public WithEvents c56 As System.Windows.Forms.TextBox
    Public WithEvents c55 As System.Windows.Forms.TextBox
    Public WithEvents c52 As System.Windows.Forms.TextBox
    Public WithEvents c54 As System.Windows.Forms.TextBox
    Public WithEvents c53 As System.Windows.Forms.TextBox
    Public WithEvents c51 As System.Windows.Forms.TextBox
    Public WithEvents c49 As System.Windows.Forms.TextBox
    Public WithEvents c48 As System.Windows.Forms.TextBox
    Public WithEvents c47 As System.Windows.Forms.TextBox
    Public WithEvents c46 As System.Windows.Forms.TextBox
    Public WithEvents c45 As System.Windows.Forms.TextBox
    Public WithEvents c42 As System.Windows.Forms.TextBox
    Public WithEvents c44 As System.Windows.Forms.TextBox
    Public WithEvents c43 As System.Windows.Forms.TextBox
    Public WithEvents c39 As System.Windows.Forms.TextBox
    Public WithEvents c38 As System.Windows.Forms.TextBox
    Public WithEvents c37 As System.Windows.Forms.TextBox
    Public WithEvents c36 As System.Windows.Forms.TextBox
    Public WithEvents c35 As System.Windows.Forms.TextBox
    Public WithEvents c34 As System.Windows.Forms.TextBox
    Public WithEvents c33 As System.Windows.Forms.TextBox
    Public WithEvents c41 As System.Windows.Forms.TextBox
    Public WithEvents c31 As System.Windows.Forms.TextBox
    Public WithEvents c29 As System.Windows.Forms.TextBox
    Public WithEvents c24 As System.Windows.Forms.TextBox
#End Region

#Region "Déclaration des objets radio boutons"

    ''' <summary>
    ''' RadioButtons that share a parent container and keep AutoCheck on are mutually exclusive, so
    ''' checking one clears the others in that container.
    ''' </summary>
    Public WithEvents difficulte0 As System.Windows.Forms.RadioButton
    Public WithEvents difficulte3 As System.Windows.Forms.RadioButton
    Public WithEvents difficulte2 As System.Windows.Forms.RadioButton
    Public WithEvents difficulte1 As System.Windows.Forms.RadioButton
    Public WithEvents groupdifficulte As System.Windows.Forms.GroupBox
#End Region

#Region "Déclaration des objets labels"

    ''' <summary>
    ''' Public label fields, declared the same way as the controls above.
    ''' </summary>
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents Line2 As System.Windows.Forms.Label
    Public WithEvents Line3 As System.Windows.Forms.Label
    Public WithEvents Line4 As System.Windows.Forms.Label
    Public WithEvents Line5 As System.Windows.Forms.Label
    Public WithEvents Line6 As System.Windows.Forms.Label
    Public WithEvents Line7 As System.Windows.Forms.Label
    Public WithEvents Line8 As System.Windows.Forms.Label
#End Region

#End Region

#Region "Déclaration des variables"

    '--------------------------------------------------------------------------------
    'DECLARATION DES VARIABLES DU CODE
    '--------------------------------------------------------------------------------
    Dim i As Integer
    ''' <summary>
    ''' All three share the Boolean type from this single Dim and start as False. Because they are
    ''' form-level, a value set in one call is still there in the next.
    ''' </summary>
    Dim ok, okL, okC As Boolean
    ''' <summary>
    ''' These start at 0. A class member named val hides the Microsoft.VisualBasic Val function for
    ''' unqualified calls inside this class.
    ''' </summary>
    Dim k, j, val As Integer

#Region "Déclaration des objets cellule"
    '--------------------------------------------------------------------------------
    'DECLARATION DES OBJETS DU CODE
    '--------------------------------------------------------------------------------
    Dim lescellules1(8) As cellule


    ''' <summary>
    ''' In VB, (8) is the upper bound, so each of these arrays has nine slots indexed 0 to 8. Every
    ''' slot is Nothing until assigned, and index 9 throws IndexOutOfRangeException.
    ''' </summary>
    Dim lescellules2(8) As cellule

    Dim lescellules3(8) As cellule


    Dim lescellules4(8) As cellule


    Dim lescellules5(8) As cellule


    Dim lescellules6(8) As cellule


    Dim lescellules7(8) As cellule


    Dim lescellules8(8) As cellule


    Dim lescellules9(8) As cellule
    '--------------------------------------
    Dim lescellulesL1(8) As cellule


    ''' <summary>
    ''' The L-suffixed arrays have the same nine-slot, 0 to 8 shape and start empty.
    ''' </summary>
    Dim lescellulesL2(8) As cellule


    Dim lescellulesL3(8) As cellule


    Dim lescellulesL4(8) As cellule


    Dim lescellulesL5(8) As cellule


    Dim lescellulesL6(8) As cellule


    Dim lescellulesL7(8) As cellule


    Dim lescellulesL8(8) As cellule


    Dim lescellulesL9(8) As cellule
    '------------------------------------------
    Dim lescellulesC1(8) As cellule


    ''' <summary>
    ''' The C-suffixed arrays have the same shape too. Code that walks any of these arrays together
    ''' can share one loop from 0 to 8.
    ''' </summary>
    Dim lescellulesC2(8) As cellule


    Dim lescellulesC3(8) As cellule


    Dim lescellulesC4(8) As cellule


    Dim lescellulesC5(8) As cellule


    Dim lescellulesC6(8) As cellule


    Dim lescellulesC7(8) As cellule


    Dim lescellulesC8(8) As cellule


    Dim lescellulesC9(8) As cellule
#End Region

#Region "Autres objets"
    ''' <summary>
    ''' There are nine slots for region objects, each Nothing until created.
    ''' </summary>
    Dim lesregions(8) As region

    Dim leslignes(8) As ligne


    Dim lescolonnes(8) As colonne
#End Region

    ''' <summary>
    ''' These 64-bit fields start at 0 and persist for the life of the form instance.
    ''' </summary>
    Private startTime As Long
    Private stopTime As Long
    Private freq As Long
#End Region

    ''' <summary>
    ''' Windows Forms needs the UI thread in a single-threaded apartment for COM-based features such
    ''' as the clipboard and drag-and-drop.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Run shows the form and blocks until it closes. The New call passes through the
        ' constructor, where this first instance becomes the default instance because Main is
        ' declared in accueil.
        Application.Run(New accueil())
    End Sub

#Region " Code généré par le Concepteur Windows Form "

#Region "Constructeur"
    '--------------------------------------------------------------------------------
    'CONSTRUCTION DU FORMULAIRE
    '--------------------------------------------------------------------------------

    Public Sub New()
        MyBase.New()
        ' Only the first instance can become the default. Later instances skip this block and
        ' leave the stored one unchanged.
        If m_vb6FormDefInstance Is Nothing Then
            ' When this shared flag is True, the instance under construction becomes the default
            ' without the entry-point check.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' EntryPoint is Nothing when there is no entry point, such as in a library, and
                ' the resulting exception is swallowed. Construction then continues with no
                ' default instance.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Managed components are released only on the explicit Dispose path (Disposing True). On
        ' the finalizer path, only the base cleanup runs.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both cases, after this class's own resources, so the form's window
        ' handle is torn down last.
        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' Shared fields exist once for the type, not per form, so every instance sees the same default
    ''' reference and flag.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As accueil
    Private Shared m_InitializingDefInstance As Boolean

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

#End Region

End Class
