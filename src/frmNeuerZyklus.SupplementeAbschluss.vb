Partial Public Class frmNeuerZyklus
    Inherits System.Windows.Forms.Form


#Region "Supplemente Tag"
    ''' <summary>
    ''' Acts only on dragged TreeNode data. The dropped supplement is copied as a child of the day
    ''' node under the cursor.
    ''' </summary>
    Private Sub trvSupplementeTag_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles trvSupplementeTag.DragDrop
        If e.Data.GetDataPresent("System.Windows.Forms.TreeNode", False) Then

            Dim treeView As TreeView = DirectCast(sender, TreeView)
            Dim pt As Point = New Point(e.X, e.Y)
            Dim dropPt As Point = treeView.PointToClient(pt)
            Dim dropTarget As TreeNode = DirectCast(sender, TreeView).GetNodeAt(dropPt)
            If dropTarget Is Nothing Then Exit Sub
            Dim sourceNode As TreeNode = DirectCast(e.Data.GetData("System.Windows.Forms.TreeNode"), TreeNode)
            frmStückzahl.lblEinheit.Text = CStr(sourceNode.Tag)

            If frmStückzahl.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' Unit and quantity share the Tag, e.g. unit "g" and input "5" give "g-5".
                ' btnFertig_Click splits it at "-".
                Dim kopie As TreeNode = DirectCast(sourceNode.Clone(), TreeNode)
                kopie.Tag = sourceNode.Tag & "-" & frmStückzahl.TextBox1.Text 'Einheit und Wert im Tag zusammenfassen

                ' The copy is added so the source tree keeps its node and its Tag.
                dropTarget.Nodes.Add(kopie)
                dropTarget.Expand()
            End If

        End If

    End Sub

    Private Sub trvSupplementeTag_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles trvSupplementeTag.DragEnter
        trvSupplementeTag.Select()
        If e.Data.GetDataPresent("System.Windows.Forms.TreeNode", True) Then
            e.Effect = DragDropEffects.Copy

        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' Drags started inside this tree always move. Drags from outside may only land on a level-0
    ''' day node, which is selected to show the target.
    ''' </summary>
    Private Sub trvSupplementeTagZyklus_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles trvSupplementeTag.DragOver

        Dim treeView As TreeView = DirectCast(sender, TreeView)
        Dim pt As Point = New Point(e.X, e.Y)
        Dim dropPt As Point = treeView.PointToClient(pt)
        Dim dropTarget As TreeNode = DirectCast(sender, TreeView).GetNodeAt(dropPt)

        If dragintern = True Then
            e.Effect = DragDropEffects.Move
        Else

            If dropTarget IsNot Nothing AndAlso dropTarget.Level = 0 Then

                e.Effect = DragDropEffects.Copy

                trvSupplementeTag.SelectedNode = dropTarget
            Else
                e.Effect = DragDropEffects.None

            End If
        End If
    End Sub
    ''' <summary>
    ''' Selecting the node under the cursor here is what the context menu and the delete item act
    ''' on. Only level-1 supplement entries get the menu.
    ''' </summary>
    Private Sub trvSupplementeTag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles trvSupplementeTag.MouseDown
        trvSupplementeTag.SelectedNode = trvSupplementeTag.GetNodeAt(e.X, e.Y)
        currentSupp_Node = trvSupplementeTag.SelectedNode
        If currentSupp_Node IsNot Nothing AndAlso currentSupp_Node.Level = 1 Then
            If e.Button = Windows.Forms.MouseButtons.Right Then
                With CMenuSupplemente

                    .Show()
                    .Top = MousePosition.Y
                    .Left = MousePosition.X


                End With
            End If
        End If

    End Sub

    ''' <summary>
    ''' Removes the node last picked by trvSupplementeTag_MouseDown.
    ''' </summary>
    Private Sub LöschenToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LöschenToolStripMenuItem1.Click

        currentSupp_Node.Remove()


    End Sub
#End Region


#Region "Helper"
    Private Sub EnablePage4(ByVal Status As Boolean)

        For Each cont As Control In TabPage4.Controls
            cont.Enabled = Status
        Next

    End Sub

    ''' <summary>
    ''' Each day node's Tag holds its Tag_ID. Each supplement under it is written twice: once as
    ''' planned to tbl_Supplemente and once as actual to tbl_Supplemente_ist. Any exception is shown
    ''' and leaves DialogResult unset, so the form stays open. Supplement rows added before the
    ''' failure are removed from the data set again.
    ''' </summary>
    Private Sub btnFertig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFertig.Click

        Dim neueZeilen As New System.Collections.Generic.List(Of DataRow)
        Try
            For Each t As TreeNode In trvSupplementeTag.Nodes
                If t.Level = 0 Then
                    For Each t2 As TreeNode In t.Nodes
                        Dim id As Integer = CInt(t.Tag)
                        Dim supp_row As dsData.tbl_SupplementeRow = _daten.tbl_Supplemente.NewRow
                        supp_row.Tag_ID = id
                        ' "g-5" gives tmp(0) = "g" and tmp(1) = "5". "g-" gives an empty tmp(1),
                        ' which is stored as quantity 0.
                        Dim tmp() As String = t2.Tag.ToString.Split("-")
                        supp_row.Produktname = t2.Text
                        supp_row.Einheit = tmp(0)
                        If tmp(1).Length = 0 Then
                            supp_row.Menge = 0

                        Else
                            supp_row.Menge = CDec(tmp(1))
                        End If
                        _daten.tbl_Supplemente.Rows.Add(supp_row)
                        neueZeilen.Add(supp_row)
                        Dim supp_ist_row As dsData.tbl_Supplemente_istRow = _daten.tbl_Supplemente_ist.NewRow()
                        supp_ist_row.Tag_ID = id
                        supp_ist_row.Produktname = t2.Text
                        supp_ist_row.Einheit = tmp(0)
                        If tmp(1).Length = 0 Then
                            supp_ist_row.Menge = 0

                        Else
                            supp_ist_row.Menge = CSng(tmp(1))
                        End If
                        _daten.tbl_Supplemente_ist.Rows.Add(supp_ist_row)
                        neueZeilen.Add(supp_ist_row)
                    Next
                End If
            Next

            ' Runs only after all supplement rows have been added.
            clsHelper.KopiereTrainingstage(actZyklusID, CInt(numWiederholungen.Value), CInt(numAnzahl.Value))
            Tagebucheintrag()
            DialogResult = DialogResult.OK


        Catch ex As Exception
            For Each zeile As DataRow In neueZeilen
                If zeile.RowState <> DataRowState.Detached Then zeile.Table.Rows.Remove(zeile)
            Next
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Loads the diary from Documents\Peak-Log\Tagebuch.rtf. It writes a bold heading and blank
    ''' space for every day of the current cycle, then saves the file back.
    ''' </summary>
    Private Sub Tagebucheintrag()
        Dim rowDatum As DataRow
        Dim Kopfzeile As String = ""
        Dim DatumsZeile As Boolean = False
        rtbTemp.LoadFile(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Peak-Log\Tagebuch.rtf")

        ' Days are sorted by ascending date, so the first row is the earliest day. Only that day
        ' decides where the insertion starts.
        For Each rowDatum In _daten.tbl_Tage.Select("Zyklus_ID =" & actZyklusID, "Datum asc")


            If DatumsZeile = False Then

                Dim Zufügestelle As String = holeLetztenTag(CType(rowDatum, dsData.tbl_TageRow).Datum)

                Dim ZuFügeStelle2 As Integer = Me.rtbTemp.Find(FormatDateTime(Zufügestelle, DateFormat.ShortDate))
                If ZuFügeStelle2 = -1 Then
                    rtbTemp.SelectionStart = rtbTemp.Text.Length + 1
                Else
                    ' The largest offset below is 12, so a match before position 12 would give a
                    ' negative start. Such a match is taken as the first heading of the document.
                    If ZuFügeStelle2 < 12 Then
                        rtbTemp.SelectionStart = 0
                    Else

                        'einfügestelle 
                        Select Case CInt(CType(Zufügestelle, Date).DayOfWeek)
                            Case 1
                                rtbTemp.SelectionStart = ZuFügeStelle2 - 8
                            Case 2
                                rtbTemp.SelectionStart = ZuFügeStelle2 - 10
                            Case 3
                                rtbTemp.SelectionStart = ZuFügeStelle2 - 10
                            Case 4
                                rtbTemp.SelectionStart = ZuFügeStelle2 - 12
                            Case 5
                                rtbTemp.SelectionStart = ZuFügeStelle2 - 9
                            Case 6
                                rtbTemp.SelectionStart = ZuFügeStelle2 - 9
                            Case 0
                                rtbTemp.SelectionStart = ZuFügeStelle2 - 9
                        End Select

                    End If
                End If
                ' Later headings follow on from the caret, which sits after the text just
                ' inserted.
                DatumsZeile = True
            End If

            ' DayOfWeek counts 0 = Sunday to 6 = Saturday.
            Select Case CType(rowDatum, dsData.tbl_TageRow).Datum.DayOfWeek
                Case 1
                    Kopfzeile = "Montag "
                Case 2
                    Kopfzeile = "Dienstag "
                Case 3
                    Kopfzeile = "Mittwoch "
                Case 4
                    Kopfzeile = "Donnerstag "
                Case 5
                    Kopfzeile = "Freitag "
                Case 6
                    Kopfzeile = "Samstag "
                Case 0
                    Kopfzeile = "Sonntag "
            End Select

            rtbTemp.SelectionFont = New Font("Arial", 10, FontStyle.Bold)
            rtbTemp.SelectedText = vbNewLine & Kopfzeile & " " & CType(rowDatum, dsData.tbl_TageRow).Datum & " - " & txtZykusname.Text.ToString & " - " & CType(rowDatum, dsData.tbl_TageRow).Kategorie
            ' Resets the font so the blank lines and later text are not bold.
            rtbTemp.SelectionFont = New Font("Arial", 10, FontStyle.Regular)
            rtbTemp.SelectedText = vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine
        Next

        rtbTemp.SaveFile(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Peak-Log\Tagebuch.rtf")

    End Sub

    ''' <summary>
    ''' Returns the earliest day after datum that belongs to another cycle. If there is none, it
    ''' returns the default Date value.
    ''' </summary>
    Private Function holeLetztenTag(ByVal datum As Date) As Date
        Dim rowDatum As DataRow
        For Each rowDatum In _daten.tbl_Tage.Select(" Datum >'" & datum & "'and Zyklus_ID <>" & actZyklusID, "Datum asc")

            holeLetztenTag = CDate(rowDatum.Item("Datum"))

            Exit For

        Next


    End Function

#End Region

End Class
