' Keeps one shared default instance of the form, created lazily by DefInstance or adopted by the
' constructor, and closes itself when its exit button is clicked.
Option Strict Off
Option Explicit On

Friend Class errorForm
	Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()
		' Only the first instance becomes the default: the one DefInstance is building, or the
		' first one made when this is the entry-point form.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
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

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As errorForm
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As errorForm
		Get
			' A closed, disposed form is replaced by a fresh one, and the flag makes the
			' constructor adopt it.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New errorForm
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As errorForm)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region

	Private Sub exitButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles exitButton.Click
		Me.Close()
	End Sub
End Class
