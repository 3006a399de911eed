''' <summary>
''' Adds one row to Trainingseinheiten of the data set handed in through DatenVorlagen.
''' </summary>
Public Class frmNeueTE

    Private _datenVorlagen As dsVorlagen

    ''' <summary>
    ''' Must be set before the OK button is clicked, because Button1_Click writes into this data
    ''' set.
    ''' </summary>
    Public WriteOnly Property DatenVorlagen() As dsVorlagen
        Set(ByVal value As dsVorlagen)
            _datenVorlagen = value
        End Set
    End Property


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If txtTEName.Text = "" Then
            lblStatus.Text = "Bitte einen Namen angeben!"
            Exit Sub
        End If

        ' Saves only while neither text box has a length error set.
        If ErrorProvider1.GetError(txtTEName) = "" And _
           ErrorProvider1.GetError(txtTEBemerkung) = "" Then
            Dim rowTrainingseinheit As dsVorlagen.TrainingseinheitenRow = _datenVorlagen.Trainingseinheiten.NewRow
            rowTrainingseinheit.Name = txtTEName.Text
            If txtTEBemerkung.Text.Length = 0 Then

                ' An empty remark is stored as a single space, so the column never receives an
                ' empty string.
                rowTrainingseinheit.Bemerkung = " "
            Else
                rowTrainingseinheit.Bemerkung = txtTEBemerkung.Text

            End If
            _datenVorlagen.Trainingseinheiten.Rows.Add(rowTrainingseinheit)

            ' Setting DialogResult closes the modal dialog with OK.
            DialogResult = DialogResult.OK
            lblStatus.Text = ""
        End If


    End Sub

    Private Sub txtTEName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTEName.TextChanged
        ' An error is set from 31 characters on. Any set error blocks saving in Button1_Click.
        If txtTEName.TextLength > 30 Then
            ErrorProvider1.SetError(txtTEName, "Maximal 30 Zeichen zulässig")
        Else
            ErrorProvider1.SetError(txtTEName, "")

        End If
    End Sub

    Private Sub txtTEBemerkung_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTEBemerkung.TextChanged
        ' MaxLength allows 500 characters, but saving is blocked from 101 on.
        If txtTEBemerkung.TextLength > 100 Then
            ErrorProvider1.SetError(txtTEBemerkung, "Maximal 100 Zeichen zulässig")
        Else
            ErrorProvider1.SetError(txtTEBemerkung, "")

        End If
    End Sub

    ''' <summary>
    ''' Clears both fields and focuses the name each time the form loads.
    ''' </summary>
    Private Sub frmNeueTE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        txtTEBemerkung.Text = ""
        txtTEName.Text = ""
        txtTEName.Select()
    End Sub
End Class
