Imports VeldaBex

''' <summary>The rules and error paths that the screens' jobs rest on.</summary>
Public Class RuleTests

    ''' <summary>
    ''' Loading a stored visit and then changing the date must clear the fields and reset the button
    ''' to Save, and answering No at the delete prompt must leave both the row and the history node
    ''' in place.
    ''' </summary>
    <Fact>
    Public Sub GeneralExamination_ADateChangeDropsTheLoadedVisit_AndDeleteAnsweredNoKeepsIt()
        SignIn({1, 1, 1})
        AddPatient(701)
        ' This single visit is dated today, so the history tree holds exactly one node to select.
        Sql("INSERT INTO GExamDB (OPDID, VDate, Resph, Remark) VALUES (@p0, @p1, '-0.75', 'old')", 701, Today)
        glob.od = 701
        Dim f As New GeneralExamination
        f.Show()
        f.GEVisitHistory.SelectedNode = f.GEVisitHistory.Nodes(0)
        Assert.Equal("Update", f.Button3.Text)
        ' Yesterday differs from the stored visit's date, which is what makes the form drop the
        ' loaded record.
        f.DateTimePicker1.Value = Today.AddDays(-1)
        Assert.Equal({"", "", "Save"}, {f.Resphtxt.Text, f.Remarktxt.Text, f.Button3.Text})

        ' Exactly one prompt may appear, and it is answered No.
        Assert.Equal({"Delete Record, YES, continue!!"}, Answering(DialogResult.No, Sub() f.DeleteEntryToolStripMenuItem.PerformClick()))
        Assert.Equal(1, Sql("SELECT COUNT(*) FROM GExamDB WHERE OPDID = @p0", 701))
        Assert.Equal(1, f.GEVisitHistory.Nodes.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub GeneralExamination_AFailedSaveIsShown_AndNotReportedAsDone()
        SignIn({1, 1, 1})
        AddPatient(601)
        glob.od = 601
        Dim f As New GeneralExamination
        f.Show()
        f.Resphtxt.Text = "+2.00"
        ' With the table renamed, the insert fails, and the Finally block restores the name so
        ' later tests find the table even if the assertion throws.
        Sql("ALTER TABLE GExamDB RENAME TO GExamDBAway")
        Try
            ' Single requires exactly one message, the error naming the table, so no success
            ' notice may follow it.
            Assert.Contains("GExamDB", Answering(DialogResult.OK, Sub() f.Button3.PerformClick()).Single())
        Finally
            Sql("ALTER TABLE GExamDBAway RENAME TO GExamDB")
        End Try
        ' The typed value, the Save state and the empty history show that nothing was treated as
        ' saved.
        Assert.Equal({"+2.00", "Save"}, {f.Resphtxt.Text, f.Button3.Text})
        Assert.Empty(f.GEVisitHistory.Nodes)
        f.Close()
    End Sub

    <Fact>
    Public Sub Laser_TheRequiredFieldsAreCheckedInOrder_BeforeTheRights()
        ' Signing in with no rights shows that the rights check is reached only after every
        ' required field is filled.
        SignIn(Nothing)
        AddAdmission(801, 80)
        glob.od = 801
        Dim f As New Laser
        f.Show()
        Dim save = Function() Answering(DialogResult.OK, Sub() f.Button3.PerformClick()).Single()
        ' Each click reports only the first empty field, in the order vision, burns, spot size,
        ' power.
        Assert.Equal("Please Fill vision Name !!!", save())
        f.visiontxt.Text = "6/6"
        Assert.Equal("Please Fill Number of Burns !!!", save())
        f.Noburns.Text = "90"
        Assert.Equal("Please Fill Spot size !!!", save())
        f.Spotsize.Text = "100"
        Assert.Equal("Please Fill Power !!!", save())
        f.Powertxt.Text = "120"
        Assert.Equal("User Doesnot Allowed", save())
        ' The final refusal must leave the table untouched.
        Assert.Equal(0, Sql("SELECT COUNT(*) FROM ALasertrate WHERE AdmitID = @p0", 801))
        f.Close()
    End Sub

    <Fact>
    Public Sub Laser_AFailedSaveOrUpdateIsShown_AndNotReportedAsDone()
        SignIn({1, 1, 1})
        AddAdmission(901, 90)
        Sql("INSERT INTO ALasertrate (AdmitID, Edate, Eye, Vision, Sitingno, AreaTrat, NBurns, Power, Exptime, Spotsize, Technique, Remark) VALUES (@p0, @p1, 'Left Eye', '6/9', '1', 'Macula', '100', '150', '0.1', '200', 'Grid', '')", 901, Today)
        glob.od = 901
        Dim f As New Laser
        f.Show()
        f.TreatmentHistory.SelectedNode = f.TreatmentHistory.Nodes(0)
        Assert.Equal("Left Eye", f.Eyecmb.Text)
        ' Changing the row behind the form makes the later update hit a concurrency conflict.
        Sql("UPDATE ALasertrate SET Vision = '6/12' WHERE AdmitID = @p0", 901)
        f.Powertxt.Text = "180"
        Assert.Contains("Concurrency", Answering(DialogResult.OK, Sub() f.Button3.PerformClick()).Single())
        Assert.Equal("150", Sql("SELECT Power FROM ALasertrate WHERE AdmitID = @p0", 901))
        ' Selecting the node again reloads it from the database, so the rejected power of 180 is
        ' gone.
        f.TreatmentHistory.SelectedNode = f.TreatmentHistory.Nodes(0)
        Assert.Equal("150", f.Powertxt.Text)

        ' The year 2080 is beyond the SmallDateTime range, so this insert fails when it reaches
        ' the database.
        f.DateTimePicker1.Value = New Date(2080, 1, 1)
        f.visiontxt.Text = "6/6"
        f.Noburns.Text = "90"
        f.Spotsize.Text = "100"
        f.Powertxt.Text = "120"
        Assert.Contains("SmallDateTime overflow", Answering(DialogResult.OK, Sub() f.Button3.PerformClick()).Single())
        Assert.Equal({"6/6", "Save"}, {f.visiontxt.Text, f.Button3.Text})
        ' The failed insert must add neither a tree node nor a row.
        Assert.Equal(1, f.TreatmentHistory.Nodes.Count)
        Assert.Equal(1, Sql("SELECT COUNT(*) FROM ALasertrate WHERE AdmitID = @p0", 901))
        f.Close()
    End Sub

    <Fact>
    Public Sub DataSet1_ReadsTheRowsOfXmlWrittenWithoutItsSchema()
        Dim ds As New DataSet1
        ' Table T is added beforehand because the XML carries no schema to create it from.
        ds.Tables.Add("T").Columns.Add("Name")
        Dim reader = Xml.XmlReader.Create(New IO.StringReader(
            "<DataSet1 msdata:SchemaSerializationMode=""ExcludeSchema"" xmlns:msdata=""urn:schemas-microsoft-com:xml-msdata"">" &
            "<diffgr:diffgram xmlns:diffgr=""urn:schemas-microsoft-com:xml-diffgram-v1""><DataSet1 xmlns=""http://tempuri.org/DataSet1.xsd"">" &
            "<T diffgr:id=""T1"" msdata:rowOrder=""0""><Name>Asha</Name></T></DataSet1></diffgr:diffgram></DataSet1>"))
        ' This positions the reader on the root element before the dataset reads it.
        reader.MoveToContent()
        CType(ds, Xml.Serialization.IXmlSerializable).ReadXml(reader)
        Assert.Equal("Asha", ds.Tables("T").Rows.Cast(Of DataRow)().Single()("Name"))
    End Sub

    <Fact>
    Public Sub RefLetter_AFailedSaveOrUpdateKeepsTheLetterOnScreen()
        glob.od = 402
        Dim f As New RefLetter
        f.Show()
        ' A row for the same patient is written after the form opened, so the form's save collides
        ' with it.
        Sql("INSERT INTO RefLetter (RefID, OPDID, RNote, RDate, ATime) VALUES (@p0, @p0, 'From the other desk', @p1, '')", 402, Today)
        f.Desc.Text = "Refer to the cornea clinic"
        Assert.Contains("RefLetter", Answering(DialogResult.OK, Sub() f.Button3.PerformClick()).Single())
        Assert.Equal("Save", f.Button3.Text)
        f.Close()

        ' The second form opens while the row exists, so the click becomes an update, and deleting
        ' the row first leaves that update with nothing to change.
        f = New RefLetter
        f.Show()
        Sql("DELETE FROM RefLetter WHERE OPDID = @p0", 402)
        f.Desc.Text = "Refer to the cornea clinic"
        Assert.Contains("Concurrency", Answering(DialogResult.OK, Sub() f.Button3.PerformClick()).Single())
        ' The form stays open with the text intact, so the letter is not lost.
        Assert.Equal({"False", "Refer to the cornea clinic"}, {f.IsDisposed.ToString(), f.Desc.Text})
        f.Close()
    End Sub
End Class
