' Gives the accueil form a shared default instance, which is built on first use and rebuilt once
' disposed, and a KeyUp handler for each of 81 text boxes named c11 to c99. In those names both
' digits run from 1 to 9. Every handler hands its own box, the sender and the key arguments to
' verifcaractere, so whatever check runs on typed keys lives in that one routine, and a change
' there reaches every box at once. The quit button ends the program outright. nbcellulesaff
' returns its argument either unchanged or lowered by one, chosen at random. With Option Strict
' Off, implicit narrowing conversions and late-bound calls compile in this file, so a type
' mismatch may show up only at run time.
Option Strict Off
Option Explicit On
Partial Friend Class accueil
	Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
	''' <summary>
	''' Returns the one shared form that any code can reach without holding a reference to it. The
	''' getter builds the form lazily, so the first read pays the cost of constructing the form and
	''' its controls, not program start.
	''' </summary>
	Public Shared Property DefInstance() As accueil
		Get
			' Closing a form shown modelessly disposes it, but the field still points to it, so
			' IsDisposed is checked as well as Nothing. Without that check, reads after closing
			' would hand back a dead form that can no longer be shown. A rebuilt form starts with
			' new controls, so text typed into the old boxes is not carried over.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag is True only while the New call on the next line runs, so code executed
				' during that construction can tell that it is building the shared instance. It is
				' cleared right after, but if the constructor throws, the next line is never
				' reached and the flag stays True.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New accueil()
				m_InitializingDefInstance = False
			End If
			' In Visual Basic, assigning to the property's own name sets the value the getter
			' returns. The cached field is returned whether it was just built or reused from an
			' earlier read.
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As accueil)
			' Replaces the cached instance without closing or disposing the old one. Setting
			' Nothing makes the next Get build a fresh form, as does assigning a form that is
			' already disposed.
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below bind to these fields. Assigning a
    ''' different TextBox to one of them moves its KeyUp handler to the new box and detaches it from
    ''' the old one. The order of these declarations has no effect on which handler runs.
    ''' </summary>
    Public WithEvents c16 As System.Windows.Forms.TextBox
    Public WithEvents c15 As System.Windows.Forms.TextBox
    Public WithEvents c12 As System.Windows.Forms.TextBox
    Public WithEvents c14 As System.Windows.Forms.TextBox
    Public WithEvents c13 As System.Windows.Forms.TextBox
    Public WithEvents c11 As System.Windows.Forms.TextBox
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Each KeyUp handler from here on follows the same pattern: it passes the box it was written
	''' for, then the sender and the key arguments unchanged, to verifcaractere. KeyUp is raised
	''' after the key is released, so by then a typed character normally already appears in the
	''' box's Text.
	''' </summary>
	Private Sub c11_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c11.KeyUp
		' With a single control in the Handles clause, eventSender is this same c11 box.
		' verifcaractere therefore gets the box twice, once typed as TextBox and once as a plain
		' Object.
		verifcaractere(c11, eventSender, eventArgs)
	End Sub
    Private Sub c12_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c12.KeyUp
        verifcaractere(c12, eventSender, eventArgs)
    End Sub
    Private Sub c13_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c13.KeyUp
        verifcaractere(c13, eventSender, eventArgs)
    End Sub
    Private Sub c14_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c14.KeyUp
        verifcaractere(c14, eventSender, eventArgs)
    End Sub
    Private Sub c15_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c15.KeyUp
        verifcaractere(c15, eventSender, eventArgs)
    End Sub
    Private Sub c16_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c16.KeyUp
        verifcaractere(c16, eventSender, eventArgs)
    End Sub
    Private Sub c17_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c17.KeyUp
        verifcaractere(c17, eventSender, eventArgs)
    End Sub
    Private Sub c18_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c18.KeyUp
        verifcaractere(c18, eventSender, eventArgs)
    End Sub
    Private Sub c19_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c19.KeyUp
        verifcaractere(c19, eventSender, eventArgs)
    End Sub
    ''' <summary>
    ''' The numbering jumps from c19 to c21 because the tens and the units each run from 1 to 9, so
    ''' no box name ends in zero. A box added under a new name is checked on KeyUp only if it gets
    ''' its own WithEvents field and a handler of this form.
    ''' </summary>
    Private Sub c21_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c21.KeyUp
        verifcaractere(c21, eventSender, eventArgs)
    End Sub
    Private Sub c22_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c22.KeyUp
        verifcaractere(c22, eventSender, eventArgs)
    End Sub
    Private Sub c23_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c23.KeyUp
        verifcaractere(c23, eventSender, eventArgs)
    End Sub
    Private Sub c24_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c24.KeyUp
        verifcaractere(c24, eventSender, eventArgs)
    End Sub
    Private Sub c25_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c25.KeyUp
        verifcaractere(c25, eventSender, eventArgs)
    End Sub
    Private Sub c26_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c26.KeyUp
        verifcaractere(c26, eventSender, eventArgs)
    End Sub
    Private Sub c27_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c27.KeyUp
        verifcaractere(c27, eventSender, eventArgs)
    End Sub
    Private Sub c28_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c28.KeyUp
        verifcaractere(c28, eventSender, eventArgs)
    End Sub
    Private Sub c29_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c29.KeyUp
        verifcaractere(c29, eventSender, eventArgs)
    End Sub
    Private Sub c31_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c31.KeyUp
        verifcaractere(c31, eventSender, eventArgs)
    End Sub
    Private Sub c32_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c32.KeyUp
        verifcaractere(c32, eventSender, eventArgs)
    End Sub
    Private Sub c33_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c33.KeyUp
        verifcaractere(c33, eventSender, eventArgs)
    End Sub
    Private Sub c34_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c34.KeyUp
        verifcaractere(c34, eventSender, eventArgs)
    End Sub
    Private Sub c35_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c35.KeyUp
        verifcaractere(c35, eventSender, eventArgs)
    End Sub
    Private Sub c36_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c36.KeyUp
        verifcaractere(c36, eventSender, eventArgs)
    End Sub
    Private Sub c37_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c37.KeyUp
        verifcaractere(c37, eventSender, eventArgs)
    End Sub
    Private Sub c38_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c38.KeyUp
        verifcaractere(c38, eventSender, eventArgs)
    End Sub
    Private Sub c39_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c39.KeyUp
        verifcaractere(c39, eventSender, eventArgs)
    End Sub
    ''' <summary>
    ''' A handler can be removed, or its Handles clause dropped, without any compile error. The box
    ''' then stops calling verifcaractere, while all the others go on calling it on every key
    ''' release.
    ''' </summary>
    Private Sub c41_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c41.KeyUp
        verifcaractere(c41, eventSender, eventArgs)
    End Sub
    Private Sub c42_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c42.KeyUp
        verifcaractere(c42, eventSender, eventArgs)
    End Sub
    Private Sub c43_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c43.KeyUp
        verifcaractere(c43, eventSender, eventArgs)
    End Sub
    Private Sub c44_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c44.KeyUp
        verifcaractere(c44, eventSender, eventArgs)
    End Sub
    Private Sub c45_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c45.KeyUp
        verifcaractere(c45, eventSender, eventArgs)
    End Sub
    Private Sub c46_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c46.KeyUp
        verifcaractere(c46, eventSender, eventArgs)
    End Sub
    Private Sub c47_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c47.KeyUp
        verifcaractere(c47, eventSender, eventArgs)
    End Sub
    Private Sub c48_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c48.KeyUp
        verifcaractere(c48, eventSender, eventArgs)
    End Sub
    Private Sub c49_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c49.KeyUp
        verifcaractere(c49, eventSender, eventArgs)
    End Sub
    ''' <summary>
    ''' Each handler names one control in its Handles clause. Typing in c51 therefore runs only this
    ''' handler, and a call for one box never runs the check for its neighbours.
    ''' </summary>
    Private Sub c51_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c51.KeyUp
        verifcaractere(c51, eventSender, eventArgs)
    End Sub
    Private Sub c52_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c52.KeyUp
        verifcaractere(c52, eventSender, eventArgs)
    End Sub
    Private Sub c53_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c53.KeyUp
        verifcaractere(c53, eventSender, eventArgs)
    End Sub
    Private Sub c54_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c54.KeyUp
        verifcaractere(c54, eventSender, eventArgs)
    End Sub
    Private Sub c55_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c55.KeyUp
        verifcaractere(c55, eventSender, eventArgs)
    End Sub
    Private Sub c56_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c56.KeyUp
        verifcaractere(c56, eventSender, eventArgs)
    End Sub
    Private Sub c57_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c57.KeyUp
        verifcaractere(c57, eventSender, eventArgs)
    End Sub
    Private Sub c58_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c58.KeyUp
        verifcaractere(c58, eventSender, eventArgs)
    End Sub
    Private Sub c59_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c59.KeyUp
        verifcaractere(c59, eventSender, eventArgs)
    End Sub
    Private Sub c61_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c61.KeyUp
        verifcaractere(c61, eventSender, eventArgs)
    End Sub
    Private Sub c62_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c62.KeyUp
        verifcaractere(c62, eventSender, eventArgs)
    End Sub
    Private Sub c63_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c63.KeyUp
        verifcaractere(c63, eventSender, eventArgs)
    End Sub
    Private Sub c64_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c64.KeyUp
        verifcaractere(c64, eventSender, eventArgs)
    End Sub
    Private Sub c65_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c65.KeyUp
        verifcaractere(c65, eventSender, eventArgs)
    End Sub
    Private Sub c66_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c66.KeyUp
        verifcaractere(c66, eventSender, eventArgs)
    End Sub
    Private Sub c67_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c67.KeyUp
        verifcaractere(c67, eventSender, eventArgs)
    End Sub
    Private Sub c68_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c68.KeyUp
        verifcaractere(c68, eventSender, eventArgs)
    End Sub
    Private Sub c69_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c69.KeyUp
        verifcaractere(c69, eventSender, eventArgs)
    End Sub
    ''' <summary>
    ''' verifcaractere runs on every key release, including arrows, Shift and Tab, not only keys
    ''' that type a character. Any filtering by key code has to come from eventArgs.KeyCode inside
    ''' that routine.
    ''' </summary>
    Private Sub c71_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c71.KeyUp
        verifcaractere(c71, eventSender, eventArgs)
    End Sub
    Private Sub c72_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c72.KeyUp
        verifcaractere(c72, eventSender, eventArgs)
    End Sub
    Private Sub c73_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c73.KeyUp
        verifcaractere(c73, eventSender, eventArgs)
    End Sub
    Private Sub c74_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c74.KeyUp
        verifcaractere(c74, eventSender, eventArgs)
    End Sub
    Private Sub c75_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c75.KeyUp
        verifcaractere(c75, eventSender, eventArgs)
    End Sub
    Private Sub c76_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c76.KeyUp
        verifcaractere(c76, eventSender, eventArgs)
    End Sub
    Private Sub c77_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c77.KeyUp
        verifcaractere(c77, eventSender, eventArgs)
    End Sub
    Private Sub c78_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c78.KeyUp
        verifcaractere(c78, eventSender, eventArgs)
    End Sub
    Private Sub c79_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c79.KeyUp
        verifcaractere(c79, eventSender, eventArgs)
    End Sub
    Private Sub c81_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c81.KeyUp
        verifcaractere(c81, eventSender, eventArgs)
    End Sub
    Private Sub c82_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c82.KeyUp
        verifcaractere(c82, eventSender, eventArgs)
    End Sub
    Private Sub c83_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c83.KeyUp
        verifcaractere(c83, eventSender, eventArgs)
    End Sub
    Private Sub c84_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c84.KeyUp
        verifcaractere(c84, eventSender, eventArgs)
    End Sub
    Private Sub c85_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c85.KeyUp
        verifcaractere(c85, eventSender, eventArgs)
    End Sub
    Private Sub c86_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c86.KeyUp
        verifcaractere(c86, eventSender, eventArgs)
    End Sub
    Private Sub c87_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c87.KeyUp
        verifcaractere(c87, eventSender, eventArgs)
    End Sub
    Private Sub c88_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c88.KeyUp
        verifcaractere(c88, eventSender, eventArgs)
    End Sub
    Private Sub c89_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c89.KeyUp
        verifcaractere(c89, eventSender, eventArgs)
    End Sub
    Private Sub c91_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c91.KeyUp
        verifcaractere(c91, eventSender, eventArgs)
    End Sub
    Private Sub c92_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c92.KeyUp
        verifcaractere(c92, eventSender, eventArgs)
    End Sub
    Private Sub c93_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c93.KeyUp
        verifcaractere(c93, eventSender, eventArgs)
    End Sub
    Private Sub c94_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c94.KeyUp
        verifcaractere(c94, eventSender, eventArgs)
    End Sub
    Private Sub c95_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c95.KeyUp
        verifcaractere(c95, eventSender, eventArgs)
    End Sub
    Private Sub c96_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c96.KeyUp
        verifcaractere(c96, eventSender, eventArgs)
    End Sub
    Private Sub c97_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c97.KeyUp
        verifcaractere(c97, eventSender, eventArgs)
    End Sub
    Private Sub c98_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c98.KeyUp
        verifcaractere(c98, eventSender, eventArgs)
    End Sub
    ''' <summary>
    ''' This is the last of the 81 handlers. Like the rest, it sets neither Handled nor
    ''' SuppressKeyPress itself, so any change to eventArgs, or to the box's text, is left to
    ''' verifcaractere.
    ''' </summary>
    Private Sub c99_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles c99.KeyUp
        verifcaractere(c99, eventSender, eventArgs)
    End Sub
	''' <summary>
	''' End stops the whole program at once. No FormClosing or FormClosed event is raised and no
	''' Finally block runs, so nothing held in the form's fields or text boxes is saved by this
	''' button.
	''' </summary>
	Private Sub cmdquit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdquit.Click
		End
	End Sub
#End Region 
	''' <summary>
	''' Returns nb or nb - 1, each with about even odds, and gives no range check, so zero gives 0
	''' or -1 and a negative input gets smaller still. nb is passed ByVal, so the caller's variable
	''' keeps its value; only the return value carries the result. With nb at Integer.MinValue, a
	''' draw that subtracts one gives a value below the Integer range, and CInt then throws
	''' OverflowException.
	''' </summary>
	Private Function nbcellulesaff(ByVal nb As Integer) As Integer
		' Randomize reseeds the generator from the system timer on every call, before the draw
		' below. Without it, Rnd would follow the same fixed sequence each time the program
		' starts, so the same run of choices would repeat from launch to launch.
		Randomize()
		' Rnd yields a value from 0 up to, but not including, 1. Doubling
		' that gives a value from 0 up to, but not including, 2, and Int truncates it to 0 or 1.
		' For example, with nb = 40, a draw of 0.73 gives 1.46, then 1, and returns 39, while a
		' draw of 0.20 gives 0.40, then 0, and returns 40. CInt only converts the whole-number
		' result back to Integer and never rounds a fraction here.
		nb = CInt(nb - Int(Rnd() * 2))
		' The value can only be the original nb or one less, so a caller may rely on it never
		' being larger than what it passed in.
		Return nb
	End Function
End Class
