''' <summary>
''' Keeps laser treatment entries for the rows that G.od selects: on load it fills the header labels
''' from APview and the entries from ALasertrate, and it lists each entry in a tree by its date.
''' Selecting a node stores that row's key in RN and copies the row into the fields. Button3's
''' caption picks the action: "Save" inserts a new row, and "Update" rewrites the row found through
''' RN. ResetForm and the date picker set the caption back to "Save". Every insert, update and
''' delete goes through DS.ALasertrate and then DT.Update, and filltree then rebuilds the tree from
''' the in-memory table.
''' </summary>
Public Class Laser
    ''' <summary>
    ''' Starts at 0 and is set only by AfterSelect; ResetForm does not clear it, so it keeps the
    ''' last selected key after a reset.
    ''' </summary>
    Dim RN As Integer

    Dim DS As New OPDDataSet
    Dim DT As New OPDDataSetTableAdapters.ALasertrateTableAdapter
    Dim G As New glob
    Dim Pr As New Permission

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub GEVisitHistory_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TreatmentHistory.LostFocus
        visiontxt.Focus()

    End Sub

    Private Sub Laser_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ResetForm()
    End Sub

    Private Sub Laser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' pviews fills the labels, and the entries must be loaded into DS before filltree reads
        ' them.
        Eyecmb.Text = "Right Eye"
        pviews()
        DT.Fill(DS.ALasertrate, G.od)

        filltree()

        ' When this changes the value, it raises ValueChanged, which clears the fields and writes
        ' the date into Label8.
        DateTimePicker1.Value = Now


    End Sub

    ''' <summary>
    ''' Each node's text is column 2 in the culture's long date pattern, and its Tag is column 0,
    ''' the key that Rows.Find uses. Two entries on one day give two nodes with the same text that
    ''' differ only by Tag.
    ''' </summary>
    Private Sub filltree()
        TreatmentHistory.Nodes.Clear()
        Dim node As TreeNode
        Dim row As DataRow
        For Each row In DS.ALasertrate
            node = New TreeNode(Format(row.Item(2), "D"))
            node.Tag = row.Item(0)
            TreatmentHistory.Nodes.Add(node)
        Next row
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' The caption alone decides between insert and update.
        If Button3.Text = "Save" Then

            ' Only these four fields are required, and they are checked in this order; the first
            ' empty one stops the save and gets the focus.
            If visiontxt.Text = String.Empty Then
                MsgBox("Please Fill vision Name !!!")
                visiontxt.Focus()
                Exit Sub
            End If

            If Noburns.Text = String.Empty Then
                MsgBox("Please Fill Number of Burns !!!")
                Noburns.Focus()
                Exit Sub
            End If

            If Spotsize.Text = String.Empty Then
                MsgBox("Please Fill Spot size !!!")
                Spotsize.Focus()
                Exit Sub
            End If

            If Powertxt.Text = String.Empty Then
                MsgBox("Please Fill Power !!!")
                Powertxt.Focus()
                Exit Sub
            End If

            ' This check comes after the field checks, so an empty field is reported before a
            ' refusal.
            If Pr.A = 0 Then
                MsgBox("User Doesnot Allowed")
                Exit Sub
            End If

            ' NewEntry shows its own error and returns False, so a failed insert keeps the fields.
            If Not NewEntry() Then Exit Sub

            MsgBox("Record Successfully saved")

            Call ResetForm()
            visiontxt.Focus()
        Else
            If Pr.E = 0 Then
                MsgBox("User Doesnot Allowed")
                Exit Sub
            End If

            If Not EditEntry() Then Exit Sub

            ' Unlike a save, a successful update keeps the fields and the "Update" caption, so the
            ' same entry can be edited again.
            MsgBox("Record Updated")



        End If

    End Sub

    Private Sub GEVisitHistory_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreatmentHistory.AfterSelect

        ' RN is the key of the chosen entry; EditEntry and the delete handler find their row
        ' through it.
        RN = e.Node.Tag

        Dim row As DataRow
        row = DS.ALasertrate.Rows.Find(RN)
        ' The picker takes the entry's date first, as its change clears the fields, so Update keeps it.
        DateTimePicker1.Value = row.Item(2)

        ' Columns 3 to 12 must stay in the same order as in NewEntry and EditEntry.
        Eyecmb.Text = row.Item(3)
        visiontxt.Text = row.Item(4)
        sittingtxt.Text = row.Item(5)
        areatxt.Text = row.Item(6)
        Noburns.Text = row.Item(7)
        Powertxt.Text = row.Item(8)
        Exptime.Text = row.Item(9)
        Spotsize.Text = row.Item(10)
        Techniquetxt.Text = row.Item(11)
        Remarktxt.Text = row.Item(12)


        Button3.Text = "Update"
        Label8.Text = TreatmentHistory.SelectedNode.Text


    End Sub

    ''' <summary>
    ''' Column 0 is not assigned here. Text is written into columns 7 to 10; if a value cannot be
    ''' stored in its column, the assignment throws before Rows.Add, and the catch reports it.
    ''' </summary>
    Private Function NewEntry() As Boolean

        Try
            Dim row As DataRow = DS.ALasertrate.NewRow

            row.Item(1) = G.od
            row.Item(2) = DateTimePicker1.Value.Date
            row.Item(3) = Eyecmb.Text
            row.Item(4) = visiontxt.Text
            row.Item(5) = sittingtxt.Text
            row.Item(6) = areatxt.Text
            row.Item(7) = Noburns.Text
            row.Item(8) = Powertxt.Text
            row.Item(9) = Exptime.Text
            row.Item(10) = Spotsize.Text
            row.Item(11) = Techniquetxt.Text
            row.Item(12) = Remarktxt.Text

            DS.ALasertrate.Rows.Add(row)
            DT.Update(DS.ALasertrate)
            ' This is reached only when DT.Update did not throw; after any exception the function
            ' keeps its default value, False.
            NewEntry = True
        Catch ex As Exception
            MsgBox(ex.Message)
            ' A row that was not stored leaves the in-memory table, so the tree shows saved entries only.
            DS.ALasertrate.RejectChanges()
        End Try

        ' Runs whether or not the insert succeeded, so the tree always matches the table after the
        ' attempt.
        filltree()

    End Function

    Private Function EditEntry() As Boolean


        Try
            Dim row As DataRow = DS.ALasertrate.Rows.Find(RN)

            ' The picker holds the row's date, which AfterSelect loaded.
            row.Item(2) = DateTimePicker1.Value.Date
            row.Item(3) = Eyecmb.Text
            row.Item(4) = visiontxt.Text
            row.Item(5) = sittingtxt.Text
            row.Item(6) = areatxt.Text
            row.Item(7) = Noburns.Text
            row.Item(8) = Powertxt.Text
            row.Item(9) = Exptime.Text
            row.Item(10) = Spotsize.Text
            row.Item(11) = Techniquetxt.Text
            row.Item(12) = Remarktxt.Text

            DT.Update(DS.ALasertrate)
            EditEntry = True
        Catch ex As Exception
            MsgBox(ex.Message)
            ' This restores the edited row to its loaded values, while the fields keep the text
            ' that was typed.
            DS.ALasertrate.RejectChanges()
        End Try

        filltree()

    End Function

    Private Sub ResetForm(Optional ByVal KeepDate As Boolean = False)

        ' A date change keeps the date that was picked.
        If Not KeepDate Then
            ' Assigning Now raises ValueChanged, which calls ResetForm(True). That inner call
            ' leaves the date alone, so the chain stops after one level instead of resetting the
            ' date again.
            DateTimePicker1.Value = Now
        End If
        Eyecmb.Text = "Right Eye"
        visiontxt.Text = String.Empty
        sittingtxt.Text = String.Empty
        areatxt.Text = String.Empty
        Noburns.Text = String.Empty
        Powertxt.Text = String.Empty
        Exptime.Text = String.Empty
        Spotsize.Text = String.Empty
        Techniquetxt.Text = String.Empty
        Remarktxt.Text = String.Empty


        Button3.Text = "Save"

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Button3.Text = "Save"
        ResetForm()
        visiontxt.Focus()
        ' After the reset, Label8 shows the picker's current date rather than a selected entry.
        Label8.Text = DateTimePicker1.Text
    End Sub

    Private Sub pviews()

        ' The header row is found by G.od as its key. The label for the patient name joins columns
        ' 3 and 4 with one space.
        APviewTableAdapter.Fill(DS.APview, G.od)


        Dim row As DataRow = DS.APview.Rows.Find(G.od)

        LAID.Text = row.Item(0)
        OPDIDL.Text = row.Item(1)
        pn.Text = row.Item(3) & " " & row.Item(4)
        pdoc.Text = row.Item(8)
        LBED.Text = row.Item(9)
        Dign.Text = row.Item(10)
        Lward.Text = row.Item(11)


    End Sub

    ''' <summary>
    ''' Picking another date clears the fields and returns the form to "Save" mode, so an entry
    ''' loaded for editing is dropped; the picked date stays for the next save.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ResetForm(True)
        visiontxt.Focus()
        Label8.Text = DateTimePicker1.Text

    End Sub

    Private Sub GEVisitHistory_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreatmentHistory.MouseDown
        ' Setting SelectedNode raises AfterSelect, which sets RN and loads the entry, so the
        ' delete menu acts on the node that was clicked. A click on empty space clears the
        ' selection and shows no menu.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim clickedNode As TreeNode = TreatmentHistory.GetNodeAt(e.X, e.Y)

            TreatmentHistory.SelectedNode = clickedNode
            If clickedNode Is Nothing Then
                Exit Sub
            Else
                POP.Show(TreatmentHistory, New Point(e.X, e.Y))
            End If

        End If
    End Sub

    Private Sub DeleteEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteEntryToolStripMenuItem.Click
        Dim style As Object
        Dim response As Object

        ' DefaultButton2 makes "No" the default, so pressing Enter cancels the delete.
        style = MsgBoxStyle.Critical + _
            MsgBoxStyle.YesNo + _
            MsgBoxStyle.DefaultButton2
        response = MsgBox("Delete Record, YES, continue!!", style, "")


        If response = MsgBoxResult.Yes Then

            ' The permission is checked only after the user confirms.
            If Pr.D = 0 Then
                MsgBox("User Doesnot Allowed")
                Exit Sub
            End If

            Dim row As DataRow = DS.ALasertrate.Rows.Find(RN)
            row.Delete()
            ' Update sends the deleted row's removal to the database, and filltree then drops its
            ' node.
            DT.Update(DS.ALasertrate)
            filltree()
            Button3.Text = "Save"
            ResetForm()
        Else
            Exit Sub
        End If


        ' These lines run only after a delete; the "No" branch has already left the sub.
        visiontxt.Focus()
        Label8.Text = DateTimePicker1.Text
    End Sub

End Class
