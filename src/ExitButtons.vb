Option Strict Off
Option Explicit On
Friend Class ExitButtons
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs the message loop on a new form, which the constructor's entry-point check makes the
	''' default instance.
	''' </summary>
	<System.STAThread()> Public Shared Sub Main()
		Application.Run(New ExitButtons())
	End Sub
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			' True only while the DefInstance getter is constructing, so that instance is stored
			' directly.
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						' Any failure reading the entry point is swallowed, leaving the default
						' instance unset.
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Win Form Designer.
		InitializeComponent()
	End Sub
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As ExitButtons
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As ExitButtons
		Get
			' Re-creates the form if the stored one was closed and disposed, so callers never
			' receive a disposed form.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New ExitButtons
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As ExitButtons)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	
	Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
		' Closing the form ends Application.Run when this is the start-up form.
		Me.Close()
		
	End Sub
End Class
