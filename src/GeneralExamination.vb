''' <summary>
''' Keeps general examination visits for the value in G.od: it loads their rows into an in-memory
''' table and lists them in a tree by date. It moves one row at a time between that table and 36
''' input controls. Picking a tree node loads that row and switches Button3 to Update mode.
''' Otherwise Button3 adds a new row. RN keeps the key of the last picked node and is shared by
''' EditEntry and the delete handler. Each add, edit or delete is written at once through DT, and
''' then the tree is rebuilt.
''' </summary>
Public Class GeneralExamination
    ''' <summary>
    ''' Set only in AfterSelect. It stays unchanged after ResetForm, so Update and Delete act on the
    ''' last picked visit.
    ''' </summary>
    Dim RN As Integer
    ''' <summary>
    ''' Holds both GExamDB, the visits, and Pview, the header row shown by pviews.
    ''' </summary>
    Private DS As New OPDDataSet
    Private DT As New OPDDataSetTableAdapters.GExamDBTableAdapter
    Dim G As New glob
    Dim Pr As New Permission

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Whenever the tree loses focus, focus goes to Resphtxt.
    ''' </summary>
    Private Sub GEVisitHistory_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GEVisitHistory.LostFocus
        Resphtxt.Focus()
    End Sub

    Private Sub GeneralExamination_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Returns the controls to blank Save mode, so the form starts clean if it is shown again.
        ResetForm()
    End Sub

    Private Sub GeneralExamination_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The header is filled first, then the visits table, and only then the tree built from it.
        pviews()
        DT.Fill(DS.GExamDB, G.od)
        filltree()

        ' This change can raise ValueChanged, which runs ResetForm again.
        DateTimePicker1.Value = Now
        Glasscmb.Text = "With Glassess"
    End Sub
    Private Sub filltree()
        GEVisitHistory.Nodes.Clear()
        Dim ND As TreeNode
        For Each R As DataRow In DS.GExamDB
            ' The "D" format gives the long date pattern of column 2, for example a full weekday
            ' and month name, and not the short numeric form.
            ND = New TreeNode(Format(R(2), "D"))
            ND.Tag = R(0)
            GEVisitHistory.Nodes.Add(ND)
        Next
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The caption is the mode flag: "Save" inserts a new row, and any other text edits the row
        ' keyed by RN.
        If Button3.Text = "Save" Then
            ' The permission check comes before any data change, so a refused user changes
            ' nothing.
            If Pr.A = 0 Then MsgBox("User Doesnot Allowed") : Exit Sub
            If Not NewEntry() Then Exit Sub
            MsgBox("Record Successfully saved")
            ' After an insert the fields clear, but the picker keeps its date, so several entries
            ' can share one day.
            ResetForm()
            Resphtxt.Focus()
        Else
            If Pr.E = 0 Then MsgBox("User Doesnot Allowed") : Exit Sub
            If Not EditEntry() Then Exit Sub
            ' The fields stay filled and Update mode stays on, so more corrections go to the same
            ' RN.
            MsgBox("Record Updated")
        End If
    End Sub
    Private Sub GEVisitHistory_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles GEVisitHistory.AfterSelect
        ' The node Tag holds column 0 of the row, which is the key that Rows.Find looks up. RN is
        ' then reused by EditEntry and the delete handler.
        RN = e.Node.Tag
        Dim R As DataRow = DS.GExamDB.Rows.Find(RN)
        ' The picker takes the visit's date first, as its change clears the fields, so Update keeps it.
        DateTimePicker1.Value = R(2)
        Glasscmb.Text = R(3).ToString()
        Resphtxt.Text = R(4).ToString()
        Recyltxt.Text = R(5).ToString()
        Reaxistxt.Text = R(6).ToString()
        REvision.Text = R(7).ToString()
        REAddontxt.Text = R(8).ToString()
        RevissionII.Text = R(9).ToString()
        RDisSPHtxt.Text = R(10).ToString()
        RDisCyltxt.Text = R(11).ToString()
        DisAxis.Text = R(12).ToString()
        RDisVissiontxt.Text = R(13).ToString()
        RDisAddNotxt.Text = R(14).ToString()
        RDisVisiontxt.Text = R(15).ToString()
        RNeaSPHtxt.Text = R(16).ToString()
        RNeaCYLtxt.Text = R(17).ToString()
        RNeaVision.Text = R(18).ToString()
        RNeaVisionII.Text = R(19).ToString()
        RPrism.Text = R(20).ToString()
        LEsphtxt.Text = R(21).ToString()
        LECyltxt.Text = R(22).ToString()
        LEAxistxt.Text = R(23).ToString()
        LEVissiontxt.Text = R(24).ToString()
        LEAddNotxt.Text = R(25).ToString()
        LEVisionII.Text = R(26).ToString()
        LDisSPHtxt.Text = R(27).ToString()
        LDisCYLtxt.Text = R(28).ToString()
        LDisAxistxt.Text = R(29).ToString()
        LDisVision.Text = R(30).ToString()
        LDisAddontxt.Text = R(31).ToString()
        LDisVisionII.Text = R(32).ToString()
        LNeaSPHtxt.Text = R(33).ToString()
        LNeaCYLtxt.Text = R(34).ToString()
        LNeaVisontxt.Text = R(35).ToString()
        LNeaVisionIItxt.Text = R(36).ToString()
        LPrism.Text = R(37).ToString()
        Remarktxt.Text = R(38).ToString()
        ' This is set last, because the picker change above runs ResetForm, which sets the caption
        ' back to Save.
        Button3.Text = "Update"
        ' The label shows the node's long date rather than the picker's own text.
        Label8.Text = GEVisitHistory.SelectedNode.Text
    End Sub

    Private Function NewEntry() As Boolean
        Try
            ' Columns 3 to 38 must stay in the same order as in AfterSelect and EditEntry, because
            ' all three map the same controls by index. Column 1 is filled from G.od and column 2
            ' with the visit date.
            Dim r As DataRow = DS.GExamDB.NewRow
            r(1) = G.od
            r(2) = DateTimePicker1.Value.Date
            r(3) = Glasscmb.Text
            r(4) = Resphtxt.Text
            r(5) = Recyltxt.Text
            r(6) = Reaxistxt.Text
            r(7) = REvision.Text
            r(8) = REAddontxt.Text
            r(9) = RevissionII.Text
            r(10) = RDisSPHtxt.Text
            r(11) = RDisCyltxt.Text
            r(12) = DisAxis.Text
            r(13) = RDisVissiontxt.Text
            r(14) = RDisAddNotxt.Text
            r(15) = RDisVisiontxt.Text
            r(16) = RNeaSPHtxt.Text
            r(17) = RNeaCYLtxt.Text
            r(18) = RNeaVision.Text
            r(19) = RNeaVisionII.Text
            r(20) = RPrism.Text
            r(21) = LEsphtxt.Text
            r(22) = LECyltxt.Text
            r(23) = LEAxistxt.Text
            r(24) = LEVissiontxt.Text
            r(25) = LEAddNotxt.Text
            r(26) = LEVisionII.Text
            r(27) = LDisSPHtxt.Text
            r(28) = LDisCYLtxt.Text
            r(29) = LDisAxistxt.Text
            r(30) = LDisVision.Text
            r(31) = LDisAddontxt.Text
            r(32) = LDisVisionII.Text
            r(33) = LNeaSPHtxt.Text
            r(34) = LNeaCYLtxt.Text
            r(35) = LNeaVisontxt.Text
            r(36) = LNeaVisionIItxt.Text
            r(37) = LPrism.Text
            r(38) = Remarktxt.Text
            DS.GExamDB.Rows.Add(r)
            ' The adapter sends the added row to the database. Any error there jumps to the Catch
            ' block.
            DT.Update(DS.GExamDB)
            ' The function returns False if the Catch block runs, so Button3_Click then skips the
            ' success message.
            NewEntry = True
        Catch ex As Exception
            MsgBox(ex.Message)
            ' A row that was not stored leaves the in-memory table, so the tree shows saved visits only.
            DS.GExamDB.RejectChanges()
        End Try
        ' Runs after success and after failure, so the tree always matches the table.
        filltree()
    End Function

    Private Function EditEntry() As Boolean
        Try
            ' If no row has key RN, r is Nothing and the next line throws. The Catch block then
            ' shows the message and the function returns False.
            Dim r As DataRow = DS.GExamDB.Rows.Find(RN)
            ' Column 1 is not rewritten, so an edited visit keeps the G.od value it was stored
            ' with.
            r(2) = DateTimePicker1.Value.Date
            r(3) = Glasscmb.Text
            r(4) = Resphtxt.Text
            r(5) = Recyltxt.Text
            r(6) = Reaxistxt.Text
            r(7) = REvision.Text
            r(8) = REAddontxt.Text
            r(9) = RevissionII.Text
            r(10) = RDisSPHtxt.Text
            r(11) = RDisCyltxt.Text
            r(12) = DisAxis.Text
            r(13) = RDisVissiontxt.Text
            r(14) = RDisAddNotxt.Text
            r(15) = RDisVisiontxt.Text
            r(16) = RNeaSPHtxt.Text
            r(17) = RNeaCYLtxt.Text
            r(18) = RNeaVision.Text
            r(19) = RNeaVisionII.Text
            r(20) = RPrism.Text
            r(21) = LEsphtxt.Text
            r(22) = LECyltxt.Text
            r(23) = LEAxistxt.Text
            r(24) = LEVissiontxt.Text
            r(25) = LEAddNotxt.Text
            r(26) = LEVisionII.Text
            r(27) = LDisSPHtxt.Text
            r(28) = LDisCYLtxt.Text
            r(29) = LDisAxistxt.Text
            r(30) = LDisVision.Text
            r(31) = LDisAddontxt.Text
            r(32) = LDisVisionII.Text
            r(33) = LNeaSPHtxt.Text
            r(34) = LNeaCYLtxt.Text
            r(35) = LNeaVisontxt.Text
            r(36) = LNeaVisionIItxt.Text
            r(37) = LPrism.Text
            r(38) = Remarktxt.Text
            DT.Update(DS.GExamDB)
            EditEntry = True
        Catch ex As Exception
            MsgBox(ex.Message)
            ' This undoes the in-memory edits to the row, but the controls still show the text
            ' that failed to save.
            DS.GExamDB.RejectChanges()
        End Try
        filltree()
    End Function
    Private Sub ResetForm()
        ' Only the combo gets a default again. The picker, Label8 and RN are left as they are.
        Glasscmb.Text = "With Glassess"
        Resphtxt.Text = String.Empty
        Recyltxt.Text = String.Empty
        Reaxistxt.Text = String.Empty
        REvision.Text = String.Empty
        REAddontxt.Text = String.Empty
        RevissionII.Text = String.Empty
        RDisSPHtxt.Text = String.Empty
        RDisCyltxt.Text = String.Empty
        DisAxis.Text = String.Empty
        RDisVissiontxt.Text = String.Empty
        RDisAddNotxt.Text = String.Empty
        RDisVisiontxt.Text = String.Empty
        RNeaSPHtxt.Text = String.Empty
        RNeaCYLtxt.Text = String.Empty
        RNeaVision.Text = String.Empty
        RNeaVisionII.Text = String.Empty
        RPrism.Text = String.Empty
        LEsphtxt.Text = String.Empty
        LECyltxt.Text = String.Empty
        LEAxistxt.Text = String.Empty
        LEVissiontxt.Text = String.Empty
        LEAddNotxt.Text = String.Empty
        LEVisionII.Text = String.Empty
        LDisSPHtxt.Text = String.Empty
        LDisCYLtxt.Text = String.Empty
        LDisAxistxt.Text = String.Empty
        LDisVision.Text = String.Empty
        LDisAddontxt.Text = String.Empty
        LDisVisionII.Text = String.Empty
        LNeaSPHtxt.Text = String.Empty
        LNeaCYLtxt.Text = String.Empty
        LNeaVisontxt.Text = String.Empty
        LNeaVisionIItxt.Text = String.Empty
        LPrism.Text = String.Empty
        Remarktxt.Text = String.Empty
        ' Setting this here is why any picker change also ends Update mode.
        Button3.Text = "Save"
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Leaving a loaded visit returns the picker from its date to today.
        If Button3.Text = "Update" Then DateTimePicker1.Value = Now
        Button3.Text = "Save"
        ResetForm()
        Resphtxt.Focus()
        ' Label8 shows the picker's display text, as it does after a delete.
        Label8.Text = DateTimePicker1.Text
    End Sub
    Private Sub pviews()
        ' Fills Pview filtered by G.od, then looks up that same value as the row key. If no row
        ' matches, R is Nothing and the next lines throw during Load.
        PviewTableAdapter.Fill(DS.Pview, G.od)
        Dim R As DataRow = DS.Pview.Rows.Find(G.od)
        OPDIDL.Text = R(0)
        ' Columns 2 and 3 are joined with one space into a single name line.
        pn.Text = (R(2) & " " & R(3))
        pci.Text = R(5)
        pph.Text = R(6)
        pdoc.Text = R(7)
    End Sub

    ''' <summary>
    ''' Every change, whether from the user or from code, clears all entry fields and returns to
    ''' Save mode. That is why AfterSelect sets the date before filling the fields.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ResetForm()
        Resphtxt.Focus()
        Label8.Text = DateTimePicker1.Text
    End Sub
    Private Sub GEVisitHistory_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GEVisitHistory.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' A right-click normally does not select a node, so the node under the pointer is
            ' picked here. This raises AfterSelect, which loads it and sets RN to it.
            Dim selectedNode As TreeNode = GEVisitHistory.GetNodeAt(e.X, e.Y)
            GEVisitHistory.SelectedNode = selectedNode

            ' A right-click on empty space clears the selection and shows no menu.
            If selectedNode Is Nothing Then Exit Sub
            Me.POP.Show(GEVisitHistory, New Point(e.X, e.Y))
        End If


    End Sub

    Private Sub DeleteEntryToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteEntryToolStripMenuItem.Click
        Dim style, response
        ' DefaultButton2 makes No the default, so pressing Enter does not delete.
        style = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
        response = MsgBox("Delete Record, YES, continue!!", style, "")

        If response = vbYes Then

            ' Permission is checked only after Yes, so a refused user still sees the confirmation
            ' first.
            If Pr.D = 0 Then MsgBox("User Doesnot Allowed") : Exit Sub
            Dim r As DataRow = DS.GExamDB.Rows.Find(RN)
            ' Delete only marks the row. The Update call below sends the delete to the database
            ' and then drops the row from the table.
            r.Delete()
            DT.Update(DS.GExamDB)
            filltree()
            ' The picker goes back to today, and its change event clears the fields, as after
            ' Button2.
            DateTimePicker1.Value = Now
            Button3.Text = "Save"
            ResetForm()
            Resphtxt.Focus()
            Label8.Text = DateTimePicker1.Text
        Else
            ' User chose No. Do nothing
        End If
    End Sub

End Class
