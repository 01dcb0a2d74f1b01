''' <summary>
''' Shows a single shared splash window during startup and closes it the first time the application
''' goes idle, after pending startup work has been processed. ShowSplash hooks Application.Idle, and
''' the handler closes the form, clears the shared reference and unhooks itself so it runs only
''' once.
''' </summary>
Public Class frmSplash


	Private Shared _form As frmSplash = Nothing
	Public Shared ReadOnly Property Form() As frmSplash
		Get
			Return _form
		End Get
	End Property


	Public Shared Sub ShowSplash()

		If _form Is Nothing Then

			AddHandler Application.Idle, AddressOf Application_Idle

			_form = New frmSplash
			_form.Show()
			' Refresh paints the window now, so it appears even while startup work keeps the
			' message loop from painting.
			_form.Refresh()
		End If

	End Sub

	Private Shared Sub Application_Idle(ByVal sender As Object, ByVal e As EventArgs)

		If (Not _form Is Nothing) And (Not _form.IsDisposed) Then
			_form.Close()
		End If

		_form = Nothing

		RemoveHandler Application.Idle, AddressOf Application_Idle
	End Sub

	Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Me.PictureBox1.Image = System.Drawing.Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "images", "ajax-loader.gif"))
		Me.Text = "Windmill 起動中・・・"
	End Sub

	Private Sub frmSplash_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
		Dim img As System.Drawing.Image = Me.PictureBox1.Image
		' Detaching and disposing the image loaded in Load releases its GDI resources and the file
		' handle that Image.FromFile holds.
		Me.PictureBox1.Image = Nothing
		If img IsNot Nothing Then img.Dispose()
	End Sub

End Class
