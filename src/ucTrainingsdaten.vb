' A user control that binds a Trainingstag to its fields and rewrites the typed measurement time
' into a full time on validation. It signals saving through Datenspeichern, raised by the save
' button, by Enter on the host form or by Ctrl+S in a field. Trainingsdaten must be set before the
' time field validates, since validation writes into it.
Option Compare Text
Public Class ucTrainingsdaten
	Dim clsHelper As Helper
	Public Event Datenspeichern()
#Region "Properties"
	Private WithEvents _Trainingsdaten As Trainingstag
	Public Property Trainingsdaten() As Trainingstag
		Set(ByVal value As Trainingstag)
			_Trainingsdaten = value
			' Rebinding the source and resetting the current item makes the bound fields reread
			' the new object's values.
			TrainingstagBindingSource.DataSource = _Trainingsdaten
			TrainingstagBindingSource.ResetCurrentItem()
		End Set
		Get
			Return _Trainingsdaten
		End Get
	End Property
#End Region

	Sub New()

		' Dieser Aufruf ist für den Designer erforderlich.
		InitializeComponent()

		' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
		clsHelper = New Helper()

	End Sub

#Region "Button Click"
	Private Sub btnTrainingsdatenspeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpeichern.Click
		RaiseEvent Datenspeichern()
	End Sub
#End Region

	Private Sub Uhrzeit_d_MessungTextBox_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Uhrzeit_d_MessungTextBox.Validating
		Dim changedText As String = ""

		changedText = Uhrzeit_d_MessungTextBox.Text

		' InStr is 1-based, so 0 means no colon; a bare hour of 0–23 such as "7" becomes "7:00".
		If (InStr(Uhrzeit_d_MessungTextBox.Text, ":") = 0) Then
			If IsNumeric(Uhrzeit_d_MessungTextBox.Text) Then
				If CInt(Uhrzeit_d_MessungTextBox.Text) >= 0 And CInt(Uhrzeit_d_MessungTextBox.Text) <= 23 Then
					_Trainingsdaten.Uhrzeit_der_Messung = CDate(CStr(CInt(Uhrzeit_d_MessungTextBox.Text)) + ":00")
				End If

			End If
			'kein Doppelpunkt
		ElseIf InStr(Uhrzeit_d_MessungTextBox.Text, ":") = 3 Then
			' A colon at position 3 means a two-digit hour; a one-digit minute gets a zero, so
			' "14:5" becomes "14:05".
			If IsNumeric(changedText.Substring(3)) Then
				If Uhrzeit_d_MessungTextBox.Text.Substring(3).Length = 1 Then
					changedText = changedText.Replace(Uhrzeit_d_MessungTextBox.Text, changedText.Insert(3, "0"))
					_Trainingsdaten.Uhrzeit_der_Messung = CDate(changedText)
				End If
			End If
			' mit Doppelpunkt
		End If
	End Sub

	Private Sub ucTrainingsdaten_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
		If TypeOf Me.TopLevelControl Is Form Then
			' Lets Enter on the host form trigger saving.
			CType(Me.TopLevelControl, Form).AcceptButton = btnSpeichern
		End If
	End Sub

	Private Sub SaveData(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GewichtTextBox.KeyDown, KörperfettTextBox.KeyDown, CPKTextBox.KeyDown, Uhrzeit_d_MessungTextBox.KeyDown, BemerkungTextBox.KeyDown, RuhepulsTextBox.KeyDown, btnSpeichern.KeyDown
		If Control.ModifierKeys = Keys.Control And e.KeyCode = Keys.S Then
			' Moving focus lets the field being edited validate first.
			Me.btnSpeichern.Focus()
			RaiseEvent Datenspeichern()
		End If
	End Sub

	Private Sub Uhrzeit_d_MessungTextBox_TextChanged(sender As Object, e As EventArgs) Handles Uhrzeit_d_MessungTextBox.TextChanged
	End Sub
End Class
