' Keeps one shared default instance of the form, which is built on first read and rebuilt once
' disposed, and closes the form when the exit button is clicked. The constructor claims the
' default slot only when it is empty and either the getter is building it or the form's type
' declares the program's entry point.
Option Strict Off
Option Explicit On
Partial Friend Class resultForm
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As resultForm
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As resultForm
		Get
			' A disposed form can't be shown again, so a new one replaces it rather than being
			' reused.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag lets the constructor know the getter is building it, so the constructor
				' stores itself as the default.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New resultForm()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal value As resultForm)
			m_vb6FormDefInstance = value
		End Set
	End Property
#End Region 
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' If the entry-point lookup throws, the error is swallowed and the form just isn't
				' made the default.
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
#End Region 
	
	
	Private Sub exitButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles exitButton.Click
		' Once the form is closed and disposed, the next DefInstance read builds a fresh form.
		Me.Close()
	End Sub
End Class
