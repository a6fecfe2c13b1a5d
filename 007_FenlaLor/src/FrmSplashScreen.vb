''' <summary>
''' On load, sets the window caption to a product title plus the version returned for
''' ApplicationName, with errors reported through NewPayLibrary.ShowError. A shared routine looks
''' for an open form named "FrmSplash" and hides it, marshalling onto that form's thread when
''' needed.
''' </summary>
Public Class FrmSplashScreen
#Region " Forms Events "

	Private Sub FrmSplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Try

			Dim LastVersion As Version = NewPayLibrary.GetApplicationVersion(ApplicationName)

			Text = "ZalvaRex Central - Version " & LastVersion.ToString

		Catch ex As Exception

			NewPayLibrary.ShowError(ex)

		End Try
	End Sub

#End Region

#Region " Properties "

	Public Shared WriteOnly Property ProgressHelpText() As String
		Set(ByVal Value As String)
		End Set
	End Property

#End Region

	Delegate Sub HideFastTimeCentralDelegate()

	Public Shared Sub HideFastTimeCentral()
		Try
			Dim HideLogoForm As HideFastTimeCentralDelegate

			Dim FrmSplashHandle As Form = Nothing

			For Each Frm As Form In Application.OpenForms
				If Frm.Name Is Nothing Then Continue For
				If Frm.Name = "FrmSplash" Then
					FrmSplashHandle = Frm
					Exit For
				End If
			Next

			' When no matching form is open, nothing happens.
			If FrmSplashHandle Is Nothing Then Exit Sub

			If FrmSplashHandle.InvokeRequired Then

				' Invoke reruns this method on the form's own thread, where InvokeRequired is
				' false, so that pass reaches Hide.
				HideLogoForm = AddressOf HideFastTimeCentral

				FrmSplashHandle.Invoke(HideLogoForm)

				Exit Sub

			End If

			FrmSplashHandle.Hide()

		Catch ex As Exception
			NewPayLibrary.ShowError(ex)
		End Try
	End Sub
End Class
