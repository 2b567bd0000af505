Imports VeldaBex

''' <summary>The rules and error paths that the screens' jobs rest on.</summary>
Public Class RuleTests

    <Fact>
    Public Sub GeneralExamination_ADateChangeDropsTheLoadedVisit_AndDeleteAnsweredNoKeepsIt()
        SignIn({1, 1, 1})
        AddPatient(701)
        Sql("INSERT INTO GExamDB (OPDID, VDate, Resph, Remark) VALUES (@p0, @p1, '-0.75', 'old')", 701, Today)
        glob.od = 701
        Dim f As New GeneralExamination
        f.Show()
        f.GEVisitHistory.SelectedNode = f.GEVisitHistory.Nodes(0)
        Assert.Equal("Update", f.Button3.Text)
        f.DateTimePicker1.Value = Today.AddDays(-1)
        Assert.Equal({"", "", "Save"}, {f.Resphtxt.Text, f.Remarktxt.Text, f.Button3.Text})

        Assert.Equal({"Delete Record, YES, continue!!"}, Answering(DialogResult.No, Sub() f.DeleteEntryToolStripMenuItem.PerformClick()))
        Assert.Equal(1, Sql("SELECT COUNT(*) FROM GExamDB WHERE OPDID = @p0", 701))
        Assert.Equal(1, f.GEVisitHistory.Nodes.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub Laser_TheRequiredFieldsAreCheckedInOrder_BeforeTheRights()
        SignIn(Nothing)
        AddAdmission(801, 80)
        glob.od = 801
        Dim f As New Laser
        f.Show()
        Dim save = Function() Answering(DialogResult.OK, Sub() f.Button3.PerformClick()).Single()
        Assert.Equal("Please Fill vision Name !!!", save())
        f.visiontxt.Text = "6/6"
        Assert.Equal("Please Fill Number of Burns !!!", save())
        f.Noburns.Text = "90"
        Assert.Equal("Please Fill Spot size !!!", save())
        f.Spotsize.Text = "100"
        Assert.Equal("Please Fill Power !!!", save())
        f.Powertxt.Text = "120"
        Assert.Equal("User Doesnot Allowed", save())
        Assert.Equal(0, Sql("SELECT COUNT(*) FROM ALasertrate WHERE AdmitID = @p0", 801))
        f.Close()
    End Sub

    <Fact>
    Public Sub Laser_AnUpdateOfAnEntryChangedElsewhereIsRefused()
        SignIn({1, 1, 1})
        AddAdmission(901, 90)
        Sql("INSERT INTO ALasertrate (AdmitID, Edate, Eye, Vision, Sitingno, AreaTrat, NBurns, Power, Exptime, Spotsize, Technique, Remark) VALUES (@p0, @p1, 'Left Eye', '6/9', '1', 'Macula', '100', '150', '0.1', '200', 'Grid', '')", 901, Today)
        glob.od = 901
        Dim f As New Laser
        f.Show()
        f.GEVisitHistory.SelectedNode = f.GEVisitHistory.Nodes(0)
        Assert.Equal("Left Eye", f.Eyecmb.Text)
        Sql("UPDATE ALasertrate SET Vision = '6/12' WHERE AdmitID = @p0", 901)
        f.Powertxt.Text = "180"
        Dim messages = Answering(DialogResult.OK, Sub() f.Button3.PerformClick())
        Assert.Contains("Concurrency", messages(0))
        Assert.Equal("Record Updated", messages(1))
        Assert.Equal("150", Sql("SELECT Power FROM ALasertrate WHERE AdmitID = @p0", 901))
        f.Close()
    End Sub
End Class
