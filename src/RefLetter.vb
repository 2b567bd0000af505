''' <summary>
''' Shows and saves the referral note for visit G.od. The Save or Update caption on Button3 decides
''' whether a click inserts or edits.
''' </summary>
Public Class RefLetter
    Private G As New glob
    Private Sub RefLetter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DT.Fill(Me.DS.RefLetter, G.od)

        OPDID.Text = G.od
        BindingSource1.Filter = "OPDID= " & G.od


        ' The count is taken after the filter, so only rows for this visit decide the mode.
        If BindingSource1.Count = 0 Then
            Button3.Text = "Save"
        Else
            Button3.Text = "Update"
            Dim R As DataRow
            ' Find looks up the primary key, so the key column must hold G.od, as NewEntry writes
            ' it.
            R = DS.RefLetter.Rows.Find(G.od)
            Desc.Text = R.Item(2)
            DateTimePicker1.Value = R.Item(3)
            Atime.Text = R.Item(4)
        End If

    End Sub
    Private Function NewEntry() As Boolean

        Try
            Dim drow As DataRow
            drow = Me.DS.RefLetter.NewRow
            drow.Item(0) = G.od
            drow.Item(1) = G.od
            drow.Item(2) = Desc.Text
            ' Only the date part is stored here. The time goes into column 4 as the picker's text.
            drow.Item(3) = DateTimePicker1.Value.Date
            drow.Item(4) = Atime.Text
            Me.DS.RefLetter.Rows.Add(drow)
            DT.Update(DS.RefLetter)
            NewEntry = True

        Catch Ex As Exception
            MsgBox(Ex.Message)
            ' The letter that was not stored leaves the table, so another Save can add it.
            DS.RefLetter.RejectChanges()
        End Try
    End Function
    Private Function EditEntry() As Boolean
        Try
            Dim R As DataRow
            R = DS.RefLetter.Rows.Find(G.od)

            R.Item(2) = Desc.Text
            R.Item(3) = DateTimePicker1.Value.Date

            R.Item(4) = Atime.Text


            DT.Update(DS.RefLetter)
            EditEntry = True

        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Function
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Dispose()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If Button3.Text = "Save" Then
            If Not NewEntry() Then Exit Sub
            MsgBox("Record Successfully saved")
            Desc.Focus()

            ' Switching the caption makes a second click update this row instead of adding a
            ' duplicate.
            Button3.Text = "Update"
        Else
            If Not EditEntry() Then Exit Sub
            MsgBox("Record Updated")
            Me.Dispose()

        End If
    End Sub
End Class
