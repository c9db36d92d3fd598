' A form on which each button handler closes the form; Main starts it as the application's main
' window. A shared default instance supports single-form use. DefInstance creates that instance on
' first use or again after disposal, and the constructor records itself as the default when
' DefInstance is building it or when this class declares the program's entry point.
Option Strict Off
Option Explicit On

Friend Class ExitButtons
	Inherits System.Windows.Forms.Form
	
	Private Shared m_vb6FormDefInstance As ExitButtons
	Private Shared m_InitializingDefInstance As Boolean
	
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			' This flag is set only while DefInstance is building, so that the new form is stored
			' before InitializeComponent runs.
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					' A form created directly becomes the default only if its class holds the
					' entry point; any exception in this check leaves no default set.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		InitializeComponent()
	End Sub
	
	<System.STAThread()> _
	Public Shared Sub Main()
		' Run returns once this form closes, so any button click ends the program.
		Application.Run(New ExitButtons)
	End Sub
	
	Public Shared Property DefInstance() As ExitButtons
		Get
			' A closed form is disposed, so the next read after a close builds a fresh form
			' instead of returning the dead one.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New ExitButtons
				m_InitializingDefInstance = False
			End If
			Return m_vb6FormDefInstance
		End Get
		Set(ByVal value As ExitButtons)
			m_vb6FormDefInstance = value
		End Set
	End Property
	
	Private Sub Command1_Click()
		
		Me.Close()
		
	End Sub
	
	
	Private Sub BastaButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BastaButton.Click
		
		Me.Close()
		
	End Sub
	
	Private Sub ArrestoButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ArrestoButton.Click
		
		Me.Close()
		
	End Sub
	
	Private Sub AnschlagButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AnschlagButton.Click
		
		Me.Close()
		
	End Sub
	
	Private Sub ExitButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ExitButton.Click
		
		Me.Close()
		
	End Sub
	
	Private Sub QuitButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles QuitButton.Click
		
		Me.Close()
		
	End Sub
	
	Private Sub StopButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles StopButton.Click
		
		Me.Close()
		
	End Sub
	
	Private Sub PareButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PareButton.Click
		
		Me.Close()
		
	End Sub
	
	Private Sub AltoButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AltoButton.Click
		
		Me.Close()
		
	End Sub
	
	Private Sub BatenteButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BatenteButton.Click
		
		Me.Close()
		
	End Sub
End Class
