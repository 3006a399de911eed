''' <summary>
''' Searches the remark texts of a training dataset for a term and lets the user pick one hit to
''' jump to. The caller passes the data in through Übungsdaten before searching. tbnSuche_Click
''' walks each cycle, then its days in date order, then each day's training units with their
''' strength, endurance and other exercises, then each day's nutrition rows, and adds one list row
''' per matching field through Additem. Button2 copies the chosen row's date and cycle ID into
''' fields that GesuchterTag and GesuchterZyklus expose once the dialog returns OK.
''' </summary>
Public Class frmSuche

    ''' <summary>
    ''' Must be set before the search button is clicked, since the search reads all its tables.
    ''' </summary>
    Private _daten As dsData
    Dim _suchtag As Date
    Dim _zyklus_id As Integer


    Public WriteOnly Property Übungsdaten() As dsData
        Set(ByVal value As dsData)
            _daten = value
        End Set
    End Property

    Public ReadOnly Property GesuchterTag() As Date
        Get
            Return _suchtag
        End Get
    End Property

    ''' <summary>
    ''' Holds a real cycle ID only when a cycle-remark hit was chosen; day-level and deeper hits
    ''' store -1 here.
    ''' </summary>
    Public ReadOnly Property GesuchterZyklus() As Integer
        Get
            Return _zyklus_id
        End Get
    End Property

    Private Sub tbnSuche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbnSuche.Click
        Dim Zyklusname As String
        Dim Tagname As String
        Dim TEname As String
        Dim Syntax As String

        ' With an empty term the list is not cleared, so the button and label states below reflect
        ' the previous results.
        If txtSuchbegriff.Text <> "" Then
            Syntax = "Bemerkung Like " & "'" & txtSuchbegriff.Text & "'"
            Dim schon_drin As Boolean = False

            lsvErgebnis.Items.Clear()
            For Each dr As DataRow In _daten.tbl_Zyklen.Rows
                ' Cycle hits are the only rows that carry a real Zyklus_ID, and their day column
                ' stays blank.
                Zyklusname = dr.Item("Zyklusname")
                ' CompareMethod.Text means text comparison, so the match ignores case.
                If InStr(dr.Item("Bemerkung"), txtSuchbegriff.Text, CompareMethod.Text) > 0 Then Additem(Zyklusname, "", "", "", "", "", "", dr.Item("Zyklus_ID"))
                ' Days are limited to this cycle and sorted ascending by date, so hits appear
                ' chronologically; the day text is a short date string that Button2 later converts
                ' back to a Date.
                For Each tag As DataRow In _daten.tbl_Tage.Select("Zyklus_id =" & dr.Item("Zyklus_ID"), "Datum asc")
                    Tagname = CDate(tag.Item("Datum")).ToShortDateString
                    ' Each field is tested on its own, so a day whose Bemerkung and Feld3 both
                    ' match yields two identical rows.
                    If Not Convert.IsDBNull(tag.Item("Bemerkung")) Then
                        If InStr(tag.Item("Bemerkung"), txtSuchbegriff.Text, CompareMethod.Text) > 0 Then Additem(Zyklusname, Tagname, "", "", "", "", "", -1)
                    End If
                    If Not Convert.IsDBNull(tag.Item("Feld1")) Then
                        If InStr(tag.Item("Feld1"), txtSuchbegriff.Text, CompareMethod.Text) > 0 Then Additem(Zyklusname, Tagname, "", "", "", "", "", -1)
                    End If
                    If Not Convert.IsDBNull(tag.Item("Feld2")) Then
                        If InStr(tag.Item("Feld2"), txtSuchbegriff.Text, CompareMethod.Text) > 0 Then Additem(Zyklusname, Tagname, "", "", "", "", "", -1)
                    End If
                    If Not Convert.IsDBNull(tag.Item("Feld3")) Then
                        If InStr(tag.Item("Feld3"), txtSuchbegriff.Text, CompareMethod.Text) > 0 Then Additem(Zyklusname, Tagname, "", "", "", "", "", -1)
                    End If
                    If Not Convert.IsDBNull(tag.Item("Feld4")) Then
                        If InStr(tag.Item("Feld4"), txtSuchbegriff.Text, CompareMethod.Text) > 0 Then Additem(Zyklusname, Tagname, "", "", "", "", "", -1)
                    End If
                    If Not Convert.IsDBNull(tag.Item("Feld5")) Then
                        If InStr(tag.Item("Feld5"), txtSuchbegriff.Text, CompareMethod.Text) > 0 Then Additem(Zyklusname, Tagname, "", "", "", "", "", -1)
                    End If

                    ' Walks the training units of the current day, linked by Tag_ID.
                    For Each TE As DataRow In _daten.tbl_Trainingseinheit.Select("Tag_ID =" & tag.Item("Tag_ID"))
                        TEname = TE.Item("Name")
                        If Not Convert.IsDBNull(TE.Item("Bemerkung")) Then
                            If InStr(TE.Item("Bemerkung"), txtSuchbegriff.Text, CompareMethod.Text) > 0 Then Additem(Zyklusname, Tagname, TEname, "", "", "", "", -1)
                        End If

                        ' kraftübungen auf diese TE filtern
                        For Each ProgUe As DataRow In _daten.Kraft.Select("TE_ID=" & TE.Item("Trainingseinheit_ID"))

                            If Not Convert.IsDBNull(ProgUe.Item("Bemerkung")) Then
                                If InStr(ProgUe.Item("Bemerkung"), txtSuchbegriff.Text, CompareMethod.Text) > 0 Then
                                    ' The exercise name goes into the column for its kind:
                                    ' strength at index 3, endurance at 4 and other at 5.
                                    Additem(Zyklusname, Tagname, TEname, ProgUe.Item("Übungsname"), "", "", "", -1)
                                End If

                            End If
                        Next

                        ' ausdauerübungen auf diese TE filtern
                        For Each ProgUe As DataRow In _daten.Ausdauer.Select("TE_ID=" & TE.Item("Trainingseinheit_ID"))

                            If Not Convert.IsDBNull(ProgUe.Item("Bemerkung")) Then
                                If InStr(ProgUe.Item("Bemerkung"), txtSuchbegriff.Text, CompareMethod.Text) > 0 Then
                                    Additem(Zyklusname, Tagname, TEname, "", ProgUe.Item("Übungsname"), "", "", -1)
                                End If

                            End If
                        Next

                        For Each ProgUe As DataRow In _daten.Sonstige.Select("TE_ID=" & TE.Item("Trainingseinheit_ID"))
                            If Not Convert.IsDBNull(ProgUe.Item("Bemerkung")) Then
                                If InStr(ProgUe.Item("Bemerkung"), txtSuchbegriff.Text, CompareMethod.Text) > 0 Then
                                    Additem(Zyklusname, Tagname, TEname, "", "", ProgUe.Item("Übungsname"), "", -1)
                                End If

                            End If
                        Next

                    Next

                    ' Bemerkung aus Ernährung auswerten
                    For Each ProgUe As DataRow In _daten.tbl_Ernährung.Select("Tag_ID=" & tag.Item("Tag_ID"))
                        If Not Convert.IsDBNull(ProgUe.Item("Bemerkung")) Then
                            If InStr(ProgUe.Item("Bemerkung"), txtSuchbegriff.Text, CompareMethod.Text) > 0 Then
                                ' The unit column reuses TEname as the unit loop above last left
                                ' it.
                                Additem(Zyklusname, Tagname, TEname, "", "", "", ProgUe.Item("Kategorie_soll"), -1)
                            End If

                        End If
                    Next

                Next

            Next

        End If
        ' CBool of the count is True for any nonzero value, so the select button is enabled only
        ' when there is at least one hit.
        Button2.Enabled = CBool(lsvErgebnis.Items.Count)
        lblsuche.Visible = CBool(lsvErgebnis.Items.Count = 0)
    End Sub

    ''' <summary>
    ''' Builds one result row with fixed column order: 0 cycle, 1 day, 2 unit, 3 strength, 4
    ''' endurance, 5 other, 6 nutrition, 7 cycle ID; Button2 reads indexes 1 and 7 by position.
    ''' </summary>
    Private Sub Additem(ByVal Zyklus As String, ByVal Tag As String, ByVal TE As String, _
        ByVal Kraft As String, ByVal Ausdauer As String, ByVal Sonst As String, _
        ByVal Ernaehr As String, ByVal Zyk_ID As Integer)
        Dim item As New ListViewItem
        item.Text = Zyklus
        item.SubItems.Add(Tag)
        item.SubItems.Add(TE)
        item.SubItems.Add(Kraft)
        item.SubItems.Add(Ausdauer)
        item.SubItems.Add(Sonst)
        item.SubItems.Add(Ernaehr)
        ' The integer is stored as text, and Button2 converts it back implicitly.
        item.SubItems.Add(Zyk_ID)

        Me.lsvErgebnis.Items.Add(item)
    End Sub

    Private Sub frmSuche_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts every showing of the form with an empty term and an empty result list.
        Me.lsvErgebnis.Items.Clear()
        Me.txtSuchbegriff.Text = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Setting DialogResult closes a modal dialog; the caller should then ignore GesuchterTag
        ' and GesuchterZyklus.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Without a selection nothing happens, and the dialog stays open.
        If lsvErgebnis.SelectedItems.Count > 0 Then
            If lsvErgebnis.SelectedItems(0).SubItems(1).Text <> "" Then
                ' The short date text is converted back to a Date with the current culture, the
                ' same culture ToShortDateString used; a day hit therefore sets that date and a
                ' cycle ID of -1.
                _suchtag = lsvErgebnis.SelectedItems(0).SubItems(1).Text
                _zyklus_id = lsvErgebnis.SelectedItems(0).SubItems(7).Text
            Else
                _zyklus_id = lsvErgebnis.SelectedItems(0).SubItems(7).Text
            End If
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
End Class
