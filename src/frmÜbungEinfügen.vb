''' <summary>
''' Shows the exercise templates from the template dataset in a checkable list and inserts the
''' checked ones into a training unit through Helper. The caller must set every write-only property
''' before the form loads, because Load builds Helper from both datasets and fills the list from the
''' templates. The filter combo rebuilds the list for one exercise type. Button1 routes each checked
''' exercise to a Helper insert method chosen by its type. The insert position advances once per
''' checked item.
''' </summary>
Public Class frmÜbungEinfügen
    Private clshelper As Helper
    Private _datenVorlagen As dsVorlagen
    Private _daten As dsData
    Private _TE_Id As Integer
    Private _Zyklus_Id As Integer
    ''' <summary>
    ''' Position for the next inserted exercise. It starts at the value given through Übungsposition
    ''' and is raised after each checked item.
    ''' </summary>
    Private _pos As Integer

    Public WriteOnly Property DatenVorlagen() As dsVorlagen
        Set(ByVal value As dsVorlagen)
            _datenVorlagen = value
        End Set
    End Property
    Public WriteOnly Property Daten() As dsData
        Set(ByVal value As dsData)
            _daten = value
        End Set
    End Property
    Public WriteOnly Property Trainingseinheit_ID() As Integer
        Set(ByVal value As Integer)
            _TE_Id = value
        End Set
    End Property
    Public WriteOnly Property Zyklus_ID() As Integer
        Set(ByVal Value As Integer)
            _Zyklus_Id = Value
        End Set
    End Property
    Public WriteOnly Property Übungsposition() As Integer
        Set(ByVal value As Integer)
            _pos = value
        End Set
    End Property

    Private Sub frmÜbungEinfügen_Load(ByVal sender As System.Object, _
                                      ByVal e As System.EventArgs) _
                                      Handles MyBase.Load
        RadioButton1.Checked = True
        ' Centres the dialog over MainForm. For example, a MainForm with Left 100 and Width 800
        ' and a dialog Width of 400 gives 100 + 400 - 200 = 300.
        Me.Left = MainForm.Left + MainForm.Width / 2 - Me.Width / 2
        Me.Top = MainForm.Top + MainForm.Height / 2 - Me.Height / 2
        clshelper = New Helper(_daten, _datenVorlagen)

        Dim dv As DataView
        Dim lsvItem As System.Windows.Forms.ListViewItem
        ' The name column takes half of the list width and the other two columns a quarter each.
        ' For a width of 400 that gives 200, 100 and 100.
        Dim width As Integer = lsvÜbungen.Width / 2
        Dim kWidth As Integer = width / 2

        lsvÜbungen.Columns.Add("Übungsname", width)
        lsvÜbungen.Columns.Add("Übungsart", kWidth)
        lsvÜbungen.Columns.Add("Einheit", kWidth)


        If lsvÜbungen.Items.Count > 0 Then
            lsvÜbungen.Items.Clear()
        End If

        ' Sorting DefaultView changes the table's shared default view, not a private copy.
        dv = _datenVorlagen.Übungen.DefaultView
        dv.Sort = "Übungsname asc"
        For Each drv As DataRowView In dv
            lsvItem = New ListViewItem

            lsvItem.Text = drv.Item("Übungsname")
            ' The Tag keeps the exercise id, which Button1_Click passes to Helper as the first
            ' argument.
            lsvItem.Tag = drv.Item("Übungs_ID")
            lsvItem.SubItems.Add(drv.Item("Art"))
            lsvItem.SubItems.Add(drv.Item("Einheit"))

            ' Only the four known type values get a colour, so any other type keeps the default
            ' background.
            If My.Settings.Showcolors = True Then

                Select Case drv.Item("Art")
                    Case "Kraft"
                        lsvItem.BackColor = My.Settings.ColorKraft
                    Case "Kraftausdauer"
                        lsvItem.BackColor = My.Settings.ColorKraftAusdauer
                    Case "Ausdauer"
                        lsvItem.BackColor = My.Settings.ColorAusdauer
                    Case "Sonstige"
                        lsvItem.BackColor = My.Settings.ColorSonstige
                End Select
            End If

            lsvÜbungen.Items.Add(lsvItem)
        Next

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The checked radio button chooses 0, 1 or 2. When none is checked the value stays 0.
        Dim value As Short = 0
        Dim strKraft As String

        If RadioButton1.Checked Then value = 0

        If RadioButton2.Checked Then value = 1

        If RadioButton3.Checked Then value = 2
        ' Only ticked items count, not merely selected ones. SubItems(1) is the type column added
        ' while the list was filled.
        For Each kraftItm As System.Windows.Forms.ListViewItem In lsvÜbungen.CheckedItems
            strKraft = kraftItm.SubItems(1).Text
            If strKraft = "Kraft" Then
                clshelper.KraftÜbungeinfügen(kraftItm.Tag, _
                                             _TE_Id, _
                                             _pos, _
                                             _Zyklus_Id, _
                                             value)
            ElseIf strKraft = "Kraftausdauer" Then
                ' Kraftausdauer exercises go through the same insert method as Kraft.
                clshelper.KraftÜbungeinfügen(kraftItm.Tag, _
                                             _TE_Id, _
                                             _pos, _
                                             _Zyklus_Id, _
                                             value)
            ElseIf strKraft = "Ausdauer" Then
                clshelper.AusdauerÜbungeinfügen(kraftItm.Tag, _
                                                _TE_Id, _
                                                _pos, _
                                                _Zyklus_Id, _
                                                value)

            ElseIf strKraft = "Sonstige" Then
                clshelper.SonstigeÜbungeinfügen(kraftItm.Tag, _
                                                _TE_Id, _
                                                _pos, _
                                                _Zyklus_Id, _
                                                value)
            End If
            ' The position grows for every checked item, even one whose type matched no branch.
            ' Starting at 3 with two checked items, the inserts use 3 and then 4.
            _pos += 1
        Next
        ' Setting DialogResult closes the modal dialog, and the caller receives OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, _
                                               ByVal e As System.EventArgs) _
                                               Handles cboFilter.SelectedIndexChanged
        Dim filter As String
        Dim viewÜbungen As DataView
        Dim lsvÜbungenItem As System.Windows.Forms.ListViewItem


        ' The list is rebuilt from scratch, so old rows are removed before refilling.
        If lsvÜbungen.Items.Count > 0 Then
            lsvÜbungen.Items.Clear()
        End If

        If cboFilter.SelectedItem.ToString = "alle" Then
            ' The choice "alle" uses an empty filter, which shows every template row.
            filter = ""
        Else
            ' Builds a RowFilter expression such as Art = 'Kraft' from the chosen text.
            filter = "Art = '" & cboFilter.SelectedItem.ToString & "'"
        End If

        ' Uses a new view rather than DefaultView, with the same name sort as Load. CurrentRows
        ' leaves out deleted rows.
        viewÜbungen = New DataView(_datenVorlagen.Übungen, _
                                   filter, _
                                   "Übungsname asc", _
                                   DataViewRowState.CurrentRows)

        ' Maps each row to a list item the same way Load does, so Button1_Click reads the same Tag
        ' and type column.
        For Each drv As DataRowView In viewÜbungen
            lsvÜbungenItem = New ListViewItem
            lsvÜbungenItem.Text = drv.Item("Übungsname")
            lsvÜbungenItem.Tag = drv.Item("Übungs_ID")
            lsvÜbungenItem.SubItems.Add(drv.Item("Art"))
            lsvÜbungenItem.SubItems.Add(drv.Item("Einheit"))

            If My.Settings.Showcolors = True Then
                Select Case drv.Item("Art")
                    Case "Kraft"
                        lsvÜbungenItem.BackColor = My.Settings.ColorKraft
                    Case "Kraftausdauer"
                        lsvÜbungenItem.BackColor = My.Settings.ColorKraftAusdauer
                    Case "Ausdauer"
                        lsvÜbungenItem.BackColor = My.Settings.ColorAusdauer
                    Case "Sonstige"
                        lsvÜbungenItem.BackColor = My.Settings.ColorSonstige
                End Select
            End If

            lsvÜbungen.Items.Add(lsvÜbungenItem)
        Next
    End Sub
End Class
