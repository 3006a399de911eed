' Manages training units and their exercises in a tree view, along with supplements, a signature
' image, a password and a postal code field. The tree supports two kinds of drag, which share the
' dragnode flag. A drag that starts inside the tree sets the flag in ItemDrag and reorders
' exercises within one unit through renewOrder. A drag arriving from elsewhere, with the flag
' clear, copies a node under a top-level unit. DragOver selects the node under the pointer and
' DragDrop then uses that selected node as its target, so the two handlers depend on running in
' this order. Most edits to the data set are followed by reloading the tree or the exercise lists.
Partial Public Class ucVorbereitung
    Inherits System.Windows.Forms.UserControl

    Private Sub trvTE_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles trvTE.DragOver
        ' True only while a drag started by trvTE_ItemDrag is running; the effect offered is then
        ' Move, otherwise Copy.
        If dragnode Then
            Dim ptTree As TreeView = CType(sender, TreeView)
            Dim ptPoint As Point = CType(((CType(sender, TreeView))), TreeView).PointToClient(New Point(e.X, e.Y))
            Dim TargetNode As TreeNode = ptTree.GetNodeAt(ptPoint)

            ' The ancestor walk runs only when the pointer reaches a node other than the selected
            ' one. Staying over the same node skips the walk and sets the effect directly.
            If ptTree.SelectedNode IsNot TargetNode Then
                ptTree.SelectedNode = TargetNode
                Dim DropNode As TreeNode = CType(e.Data.GetData("System.Windows.Forms.TreeNode"), TreeNode)

                ' Climbing from the target to the root rejects a drop onto the dragged node or
                ' onto any node below it, since a node cannot be moved into its own subtree.
                While TargetNode IsNot Nothing
                    If TargetNode Is DropNode Then
                        e.Effect = DragDropEffects.None
                        Exit Sub
                    End If

                    TargetNode = TargetNode.Parent
                End While
            End If

            e.Effect = DragDropEffects.Move
        Else
            ' Data without a TreeNode leaves the effect as it was, so only tree nodes can be
            ' dropped from outside.
            If Not e.Data.GetDataPresent("System.Windows.Forms.TreeNode", True) Then Exit Sub
            Dim ptTree As TreeView = CType(sender, TreeView)
            Dim ptPoint As Point = CType(((CType(sender, TreeView))), TreeView).PointToClient(New Point(e.X, e.Y))
            Dim TargetNode As TreeNode = ptTree.GetNodeAt(ptPoint)

            If ptTree.SelectedNode IsNot TargetNode Then
                ptTree.SelectedNode = TargetNode
                Dim DropNode As TreeNode = CType(e.Data.GetData("System.Windows.Forms.TreeNode"), TreeNode)

                While TargetNode IsNot Nothing
                    If TargetNode Is DropNode Then
                        e.Effect = DragDropEffects.None
                        Exit Sub
                    End If

                    TargetNode = TargetNode.Parent
                End While
            End If

            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub trvTE_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles trvTE.DragDrop
        If dragnode Then
            If Not e.Data.GetDataPresent("System.Windows.Forms.TreeNode", True) Then Exit Sub
            Dim DropTarget As TreeView = CType(sender, TreeView)
            Dim DropNode As TreeNode = CType(e.Data.GetData("System.Windows.Forms.TreeNode"), TreeNode)
            ' The target is the node that DragOver selected, not a node looked up at the drop
            ' point.
            Dim TargetNode As TreeNode = DropTarget.SelectedNode
            ' A reorder needs the target to be a child node under the dragged node's unit. A drop on
            ' a top-level node, on another unit's exercise or on empty space just ends the drag.
            If TargetNode Is Nothing OrElse TargetNode.Parent Is Nothing OrElse TargetNode.Parent IsNot DropNode.Parent Then
                dragnode = False
                Exit Sub
            End If
            ' The parent's tag is passed as the unit ID and the two node indexes as positions.
            ' renewOrder therefore relies on each child's Index matching its row's pos value.
            renewOrder(CType(TargetNode.Parent.Tag, Integer), TargetNode.Index, DropNode.Index)

            DropTarget.SelectedNode = DropNode

            dragnode = False
        Else
            If Not e.Data.GetDataPresent("System.Windows.Forms.TreeNode", True) Then Exit Sub
            Dim DropTarget As TreeView = CType(sender, TreeView)
            Dim DropNode As TreeNode = CType(e.Data.GetData("System.Windows.Forms.TreeNode"), TreeNode)
            Dim TargetNode As TreeNode = DropTarget.SelectedNode
            If TargetNode Is Nothing Then Exit Sub
            ' Only a top-level node accepts a node from outside. A drop on a child node adds
            ' nothing and just selects the dropped node.
            If TargetNode.Level = 0 Then
                TargetNode.Nodes.Add(DropNode)
                ' The new child index is appended to the tag. If the unit already had 3 children,
                ' the node gets index 3 and a tag "X" becomes "X;3".
                DropNode.Tag &= ";" & DropNode.Index
                Übung_zur_Trainingseinheit(CType(DropNode.Tag, String), DropNode.Text, CType(TargetNode.Tag, Integer))
            End If
            DropNode.EnsureVisible()
            DropTarget.SelectedNode = DropNode
            dragnode = False
        End If
    End Sub

    Private Sub trvTE_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles trvTE.ItemDrag
        dragnode = True
        ' DoDragDrop blocks until the drag ends, so DragOver and DragDrop run while dragnode is
        ' still True.
        DoDragDrop(e.Item, DragDropEffects.Move)
        ' Also ends a drag that was cancelled or dropped outside the tree.
        dragnode = False
    End Sub
    ''' <summary>
    ''' Moves the exercise at position alterIndex to neuerIndex within one unit and shifts the
    ''' exercises in between by one, then saves and rebuilds the tree. Select returns an array of
    ''' rows, so changing pos inside the loop does not disturb the iteration. Equal indexes do
    ''' nothing, not even a save.
    ''' </summary>
    Private Sub renewOrder(ByVal TE_ID As Integer, ByVal neuerIndex As Integer, ByVal alterIndex As Integer)
        If Not neuerIndex = alterIndex Then
            ' Moving up, e.g. from 3 to 1 among positions 0 to 4: rows 1 and 2 become 2 and 3, row
            ' 3 becomes 1, and rows 0 and 4 stay.
            If alterIndex > neuerIndex Then
                ' stack unten
                For Each row In _data.TE_Übungen.Select("TE_ID =" & TE_ID, "pos asc")
                    If row("pos") >= neuerIndex Then
                        If row("pos") >= neuerIndex Then
                            If row("pos") = alterIndex Then
                                row("pos") = neuerIndex
                            ElseIf row("pos") < alterIndex Then
                                row("pos") = row("pos") + 1
                            End If
                        End If
                    End If
                Next

            Else
                ' stack hoch 
                For Each row In _data.TE_Übungen.Select("TE_ID =" & TE_ID, "pos asc")
                    ' Moving down, e.g. from 1 to 3: row 1 becomes 3, rows 2 and 3 become 1 and 2,
                    ' and every row outside 1 to 3 stays.
                    If row("pos") <= neuerIndex Then
                        If row("pos") >= alterIndex Then

                            If row("pos") = alterIndex Then
                                row("pos") = neuerIndex
                            ElseIf row("pos") <= neuerIndex Then
                                row("pos") = row("pos") - 1
                            End If
                        End If
                    End If
                Next

            End If
            EinstellungenSpeichern()
            Load_TETree()

        End If
    End Sub

    Private Sub LoadSupplemente()
        SupplementeBindingSource.DataSource = _data.Supplemente
    End Sub

    ''' <summary>
    ''' An empty name adds nothing. AcceptChanges commits pending changes in every table of the data
    ''' set, not only the new supplement row.
    ''' </summary>
    Private Sub btnSupplementHinzufügen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSupplementHinzufügen.Click
        If txtSupplementname.Text.Length > 0 Then
            _data.Supplemente.AddSupplementeRow(txtSupplementname.Text, txtSupplementEinheit.Text)
            _data.AcceptChanges()
            txtSupplementname.Text = ""
            txtSupplementEinheit.Text = ""
            CheckAnzahl()
        End If
    End Sub
    ''' <summary>
    ''' The error appears once the text reaches the limit, not only when it exceeds it: with länge
    ''' 20, a 20-character text is flagged. An empty message clears the error.
    ''' </summary>
    Private Sub checkLänge(ByVal ctrl As Control, ByVal länge As Integer)
        If ctrl.Text.Length >= länge Then
            ErrorProvider1.SetError(ctrl, "Maximal 20 Zeichen!")
        Else
            ErrorProvider1.SetError(ctrl, "")
        End If
    End Sub

    Private Sub dgrÜbungenVorbereitung_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        btnLoescheÜbung.Enabled = True
    End Sub
    ''' <summary>
    ''' GetThumbnailImage requires an abort delegate, and returning False means scaling is never
    ''' cancelled.
    ''' </summary>
    Private Function callback() As Boolean
        Return False
    End Function

    Private Sub btnUnterschrift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnterschrift.Click
        Dim myCallback As Image.GetThumbnailImageAbort = New Image.GetThumbnailImageAbort(AddressOf Me.callback)
        If ofdUnterschrift.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Any exception from here on is reported, and the setting keeps its former file.
        Try
            ' The image is stored under its own file name in a Peak-Log folder inside the user's
            ' documents, and that path becomes the signature setting.
            Dim myunterschrift = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Peak-Log", System.IO.Path.GetFileName(ofdUnterschrift.FileName))
            Dim myimage As Image = Image.FromFile(ofdUnterschrift.FileName)
            ' An image over 160 by 120 pixels in either direction is scaled to exactly 160 by 120.
            ' An 800 by 300 image is therefore stretched to that size without keeping its aspect
            ' ratio.
            If myimage.Size.Height > 120 Or myimage.Size.Width > 160 Then
                myimage = myimage.GetThumbnailImage(160, 120, myCallback, IntPtr.Zero)
            End If
            If My.Computer.FileSystem.FileExists(myunterschrift) Then
                ' The default button is No, so confirming with Enter keeps the existing file and
                ' changes nothing.
                If MessageBox.Show("Wollen sie die bestehende Datei überschreiben?", "Datei existiert bereits", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    myimage.Save(myunterschrift)
                    My.Settings.Unterschriftdatei = myunterschrift
                    picUnterschrift.Image = myimage
                    picUnterschrift.Visible = True
                    Me.btndelUnterschrift.Enabled = True
                End If
            Else
                myimage.Save(myunterschrift)
                My.Settings.Unterschriftdatei = myunterschrift
                picUnterschrift.Image = myimage
                Me.btndelUnterschrift.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show("Die Unterschrift konnte nicht geladen werden!" + vbCrLf + ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Load_TETree()
    End Sub

    Private Sub btnKennwort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKennwort.Click
        frmKennwort.ShowDialog()
        txtKennwort.Text = My.Settings.Kennwort
        EinstellungenSpeichern()
    End Sub

    Private Sub txtPLZ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPLZ.TextChanged
        ' An empty field counts as valid and enables saving.
        If Not txtPLZ.Text = "" Then
            If Not IsNumeric(txtPLZ.Text) Then
                ErrorProvider1.SetError(txtPLZ, "Bitte gültige PLZ eingeben")
                Me.btnBenutzereinstellungenSpeichern.Enabled = False
            Else
                ' Numbers from 0 to 99999 pass: "123456" is rejected, while "01234" converts to
                ' 1234 and is accepted.
                If CType(txtPLZ.Text, Integer) < 0 Or CType(txtPLZ.Text, Integer) > 99999 Then
                    ErrorProvider1.SetError(txtPLZ, "Bitte gültige PLZ eingeben")
                    Me.btnBenutzereinstellungenSpeichern.Enabled = False
                    Exit Sub
                End If
                ErrorProvider1.SetError(txtPLZ, "")
                Me.btnBenutzereinstellungenSpeichern.Enabled = True

                ErrorProvider1.SetError(txtPLZ, "")
                Me.btnBenutzereinstellungenSpeichern.Enabled = True
            End If
        Else
            ErrorProvider1.SetError(txtPLZ, "")
            Me.btnBenutzereinstellungenSpeichern.Enabled = True
        End If
    End Sub

    Private Sub btndelUnterschrift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelUnterschrift.Click
        Try
            ' If the file is already gone, the setting keeps its path and the button stays
            ' enabled. Any exception is swallowed, which leaves the setting as it was.
            If My.Computer.FileSystem.FileExists(My.Settings.Unterschriftdatei) Then
                My.Computer.FileSystem.DeleteFile(My.Settings.Unterschriftdatei)
                My.Settings.Unterschriftdatei = ""
                My.Settings.Save()
                Me.btndelUnterschrift.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSupplementLöschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSupplementLöschen.Click
        If SupplementeBindingSource.Current IsNot Nothing Then
            ' Delete marks the row, and the following AcceptChanges removes it from the table.
            ' AcceptChanges also commits every other pending change in the data set.
            CType(SupplementeBindingSource.Current, DataRowView).Row.Delete()
            _data.AcceptChanges()
            CheckAnzahl()
        End If
    End Sub

    Private Sub trvTE_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles trvTE.MouseDown
        ' Any mouse button selects the node under the pointer, and a click on empty space clears
        ' the selection. currentnode receives that same node.
        trvTE.SelectedNode = trvTE.GetNodeAt(e.X, e.Y)
        currentnode = trvTE.SelectedNode
        ' Empty space under the pointer selects no node, and the menu stays closed.
        If e.Button = MouseButtons.Right AndAlso trvTE.SelectedNode IsNot Nothing Then
            ' Renaming is offered only for top-level units; child nodes get the menu with the
            ' rename item disabled.
            If trvTE.SelectedNode.Level = 1 Then
                TEUmbenennen.Enabled = False

            Else
                TEUmbenennen.Enabled = True
            End If
            With CMenuTE
                .Show()
                .Top = MousePosition.Y
                .Left = MousePosition.X
            End With
        End If
    End Sub

    Private Sub TEUmbenennen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TEUmbenennen.Click
        ' Name and Bemerkung are copied into a Trainingseinheit object that the dialog edits. Only
        ' when the dialog returns OK are the values written back to the row, committed and the
        ' tree rebuilt.
        Dim TE As New Trainingseinheit
        Dim Row As DataRow = _data.Trainingseinheiten.FindByEinheits_ID(CType(Me.trvTE.SelectedNode.Tag, Integer))
        TE.Name = Row("Name")
        TE.Bemerkung = Row("Bemerkung")
        frmTEumbenennen.TE = TE
        If frmTEumbenennen.ShowDialog = Windows.Forms.DialogResult.OK Then
            Row("Name") = TE.Name
            Row("Bemerkung") = TE.Bemerkung
            _data.AcceptChanges()
            Load_TETree()
        End If
    End Sub

    Private Sub chkShowColors_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowColors.CheckedChanged
        ' CheckedChanged can fire before the data set is assigned, so the list is built only once
        ' _data exists.
        If Not IsNothing(_data) Then
            ListÜbungen()
        End If
    End Sub

    Private Sub TIÜbungumbenennen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TIÜbungumbenennen.Click
        Übung_umbenennen()
    End Sub
    Private Sub Übung_umbenennen()
        ' The rename applies to whichever exercise list has focus; with neither list focused
        ' nothing happens. Each branch expects a selected item and uses its tag as the exercise
        ' ID. The row is changed without AcceptChanges, and then the lists are reloaded.
        If lsvÜbungen1.Focused Then
            frmÜbungumbenennen.Übungsname = lsvÜbungen1.SelectedItems(0).Text
            If frmÜbungumbenennen.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim Trainingseinheit = Me._data.Übungen.FindByÜbungs_ID(CInt(Me.lsvÜbungen1.SelectedItems(0).Tag))
                Trainingseinheit.Übungsname = frmÜbungumbenennen.Übungsname
                Me.LoadEinheiten()
            End If
        ElseIf lsvÜbungen.Focused Then
            frmÜbungumbenennen.Übungsname = lsvÜbungen.SelectedItems(0).Text
            If frmÜbungumbenennen.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim Trainingseinheit = Me._data.Übungen.FindByÜbungs_ID(CInt(Me.lsvÜbungen.SelectedItems(0).Tag))
                Trainingseinheit.Übungsname = frmÜbungumbenennen.Übungsname
                Me.LoadEinheiten()
            End If
        End If
    End Sub


    Private Sub TIÜbunglöschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TIÜbunglöschen.Click
        If lsvÜbungen1.Focused Then
            If MessageBox.Show("Wollen Sie die Übung '" & Me.lsvÜbungen1.SelectedItems(0).Text & "' wirklich löschen?", "Übung löschen", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                ' The typed Remove method takes the row out of the table instead of marking it
                ' Deleted.
                Me._data.Übungen.RemoveÜbungenRow(Me._data.Übungen.FindByÜbungs_ID(CInt(Me.lsvÜbungen1.SelectedItems(0).Tag)))
                Me.LoadEinheiten()
            End If
        ElseIf lsvÜbungen.Focused Then
            If MessageBox.Show("Wollen Sie die Übung '" & Me.lsvÜbungen.SelectedItems(0).Text & "' wirklich löschen?", "Übung löschen", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Me._data.Übungen.RemoveÜbungenRow(Me._data.Übungen.FindByÜbungs_ID(CInt(Me.lsvÜbungen.SelectedItems(0).Tag)))
                Me.LoadEinheiten()
            End If
        End If
    End Sub


    Private Sub lsvÜbungen_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lsvÜbungen.MouseDown
        If e.Button = MouseButtons.Right Then
            ' The menu opens only for clicks on an item within the first column's width.
            If Not e.X > lsvÜbungen.Columns(0).Width AndAlso lsvÜbungen.GetItemAt(e.X, e.Y) IsNot Nothing Then
                With CMenuÜbung
                    .Show()
                    .Top = MousePosition.Y
                    .Left = MousePosition.X
                End With
            End If
        End If

    End Sub


End Class
