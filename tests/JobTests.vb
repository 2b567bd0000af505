Imports VeldaBex

''' <summary>One test a job, through the program's own forms against the SQL Server stand-in.</summary>
Public Class JobTests
    ''' <summary>
    ''' glob.od and the signed-in user's UserRights row are shared by every test, one in the process
    ''' and one in the database, which is why the assembly turns off parallel tests. Each test also
    ''' works on its own OPD or admission number, so rows left by another test never meet its
    ''' queries or counts.
    ''' </summary>
    Private Shared ReadOnly Ok As DialogResult = DialogResult.OK

    <Fact>
    Public Sub Start_OpensTheScreenForTheNumber_AndRefusesAnEmptyOne()
        ' SignIn writes a rights row with add, edit and delete all 1, which Permission then reads
        ' when a form checks the user.
        SignIn({1, 1, 1})
        AddPatient(101)
        Dim main = VeldaBex.My.MyProject.Forms.SplashScreen
        main.Show()
        main.NoTxt.Text = ""
        ' IsNumeric("") is False, so TakeNumber shows its message and returns False before glob.od
        ' is set; Answering returns exactly that one text.
        Assert.Equal({"Please Fill OPD / Admission No. !!!"}, Answering(Ok, Sub() main.GEButton.PerformClick()))
        main.NoTxt.Text = "ten"
        ' "ten" fails the same check from the other button, and the two Empty checks prove that
        ' neither refused click opened a screen.
        Assert.Equal({"Please Fill OPD / Admission No. !!!"}, Answering(Ok, Sub() main.LaserButton.PerformClick()))
        Assert.Empty(Application.OpenForms.OfType(Of Laser)())
        Assert.Empty(Application.OpenForms.OfType(Of GeneralExamination)())

        ' A numeric text passes, TakeNumber stores 101 in the Shared glob.od, and the screen
        ' opened afterwards shows that number in its OPD label.
        main.NoTxt.Text = "101"
        main.GEButton.PerformClick()
        Dim screen = Application.OpenForms.OfType(Of GeneralExamination)().Single()
        Assert.Equal("101", screen.OPDIDL.Text)
        screen.Close()
        main.Close()
    End Sub

    <Fact>
    Public Sub GeneralExamination_ShowsSavesUpdatesDeletesAndNewClears()
        SignIn({1, 1, 1})
        AddPatient(201)
        ' A visit dated 5 January 2026 exists before the form opens, so the history starts with
        ' exactly one node, whose text is that date in the long "D" format.
        Sql("INSERT INTO GExamDB (OPDID, VDate, Glasses, Resph, Remark) VALUES (@p0, @p1, 'With Glassess', '-0.50', 'earlier')", 201, New Date(2026, 1, 5))
        ' Setting the Shared glob.od directly does what TakeNumber does on the main window, so the
        ' form opens without it.
        glob.od = 201
        Dim f As New GeneralExamination
        f.Show()
        Assert.Equal({"201", "Asha Rao", "Pune", "555-0101", "Dr. Iyer"}, {f.OPDIDL.Text, f.pn.Text, f.pci.Text, f.pph.Text, f.pdoc.Text})
        Assert.Equal(Format(New Date(2026, 1, 5), "D"), f.GEVisitHistory.Nodes.Cast(Of TreeNode).Single().Text)

        f.Resphtxt.Text = "+1.25"
        f.LPrism.Text = "2 BI"
        f.Remarktxt.Text = "dry eyes"
        Assert.Equal({"Record Successfully saved"}, Answering(Ok, Sub() f.Button3.PerformClick()))
        Assert.Equal("dry eyes", Sql("SELECT Remark FROM GExamDB WHERE OPDID = @p0 AND Resph = '+1.25' AND LPrism = '2 BI'", 201))

        ' The save added a second node at index 1; selecting it loads that record and switches
        ' Button3 from Save to Update.
        f.GEVisitHistory.SelectedNode = f.GEVisitHistory.Nodes(1)
        Assert.Equal({"+1.25", "dry eyes", "Update"}, {f.Resphtxt.Text, f.Remarktxt.Text, f.Button3.Text})
        f.Resphtxt.Text = "+1.50"
        Assert.Equal({"Record Updated"}, Answering(Ok, Sub() f.Button3.PerformClick()))
        Assert.Equal("+1.50", Sql("SELECT Resph FROM GExamDB WHERE OPDID = @p0 AND Remark = 'dry eyes'", 201))

        ' Yes confirms the delete, after which only the earlier visit is left, both in GExamDB and
        ' in the tree.
        Assert.Equal({"Delete Record, YES, continue!!"}, Answering(DialogResult.Yes, Sub() f.DeleteEntryToolStripMenuItem.PerformClick()))
        Assert.Equal(1, Sql("SELECT COUNT(*) FROM GExamDB WHERE OPDID = @p0", 201))
        Assert.Equal(1, f.GEVisitHistory.Nodes.Count)

        f.GEVisitHistory.SelectedNode = f.GEVisitHistory.Nodes(0)
        Assert.Equal("earlier", f.Remarktxt.Text)
        f.Resphtxt.Text = "-0.25"
        Assert.Equal({"Record Updated"}, Answering(Ok, Sub() f.Button3.PerformClick()))
        ' Updating the earlier visit changes Resph but keeps its original visit date.
        Assert.Equal(New Date(2026, 1, 5), Sql("SELECT VDate FROM GExamDB WHERE OPDID = @p0 AND Resph = '-0.25'", 201))
        f.Button2.PerformClick()
        ' Button2 starts a new entry: the fields are emptied, Button3 says Save again and the date
        ' returns to today.
        Assert.Equal({"", "", "Save", Today.ToString()}, {f.Resphtxt.Text, f.Remarktxt.Text, f.Button3.Text, f.DateTimePicker1.Value.Date.ToString()})
        f.Close()
    End Sub

    <Fact>
    Public Sub Laser_ShowsSavesUpdatesDeletes_AndAMissingFieldStopsTheSave()
        SignIn({1, 1, 1})
        AddAdmission(301, 30)
        glob.od = 301
        Dim f As New Laser
        f.Show()
        Assert.Equal({"301", "30", "Ravi Nair", "Dr. Menon", "B-4", "Diabetic retinopathy", "East"},
                     {f.LAID.Text, f.OPDIDL.Text, f.pn.Text, f.pdoc.Text, f.LBED.Text, f.Dign.Text, f.Lward.Text})

        f.DateTimePicker1.Value = New Date(2026, 3, 4)
        f.visiontxt.Text = "6/9"
        f.Spotsize.Text = "200"
        f.Powertxt.Text = "150"
        ' All the other fields are filled, so the message names the one missing field, and the
        ' count proves that nothing was written.
        Assert.Equal({"Please Fill Number of Burns !!!"}, Answering(Ok, Sub() f.Button3.PerformClick()))
        Assert.Equal(0, Sql("SELECT COUNT(*) FROM ALasertrate WHERE AdmitID = @p0", 301))

        f.Noburns.Text = "120"
        Assert.Equal({"Record Successfully saved"}, Answering(Ok, Sub() f.Button3.PerformClick()))
        Assert.Equal("120", Sql("SELECT NBurns FROM ALasertrate WHERE AdmitID = @p0 AND Vision = '6/9'", 301))
        ' A successful save clears the form and puts Button3 back to Save.
        Assert.Equal({"", "Save"}, {f.visiontxt.Text, f.Button3.Text})

        f.TreatmentHistory.SelectedNode = f.TreatmentHistory.Nodes(0)
        Assert.Equal({"6/9", "150", "Update"}, {f.visiontxt.Text, f.Powertxt.Text, f.Button3.Text})
        f.Powertxt.Text = "180"
        Assert.Equal({"Record Updated"}, Answering(Ok, Sub() f.Button3.PerformClick()))
        Assert.Equal("180", Sql("SELECT Power FROM ALasertrate WHERE AdmitID = @p0", 301))
        ' The update keeps the treatment date that was picked before the first save.
        Assert.Equal(New Date(2026, 3, 4), Sql("SELECT Edate FROM ALasertrate WHERE AdmitID = @p0", 301))

        f.Button2.PerformClick()
        Assert.Equal({"", "Save"}, {f.Powertxt.Text, f.Button3.Text})

        f.TreatmentHistory.SelectedNode = f.TreatmentHistory.Nodes(0)
        ' Only the effect of the delete is checked here: the row and its node are both gone.
        Answering(DialogResult.Yes, Sub() f.DeleteEntryToolStripMenuItem.PerformClick())
        Assert.Equal(0, Sql("SELECT COUNT(*) FROM ALasertrate WHERE AdmitID = @p0", 301))
        Assert.Equal(0, f.TreatmentHistory.Nodes.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub RefLetter_OpensInSaveMode_ThenReopensWithTheLetterInUpdateMode()
        ' Nothing is set up for 401 beforehand, so the form opens with no letter and in Save mode.
        glob.od = 401
        Dim f As New RefLetter
        f.Show()
        Assert.Equal({"401", "Save"}, {f.OPDID.Text, f.Button3.Text})
        f.Desc.Text = "Refer to the retina clinic"
        Assert.Equal({"Record Successfully saved"}, Answering(Ok, Sub() f.Button3.PerformClick()))
        ' After the first save the same form switches to Update without being reopened.
        Assert.Equal("Update", f.Button3.Text)
        f.Close()

        ' A new RefLetter for the same glob.od finds the saved letter and opens in Update mode.
        f = New RefLetter
        f.Show()
        Assert.Equal({"Update", "Refer to the retina clinic"}, {f.Button3.Text, f.Desc.Text})
        f.Desc.Text = "Refer to the glaucoma clinic"
        Assert.Equal({"Record Updated"}, Answering(Ok, Sub() f.Button3.PerformClick()))
        ' Unlike the other screens, a successful update closes this form, and IsDisposed shows it.
        Assert.True(f.IsDisposed)
        Assert.Equal("Refer to the glaucoma clinic", Sql("SELECT RNote FROM RefLetter WHERE OPDID = @p0", 401))
    End Sub

    <Fact>
    Public Sub Rights_EachOfAddEditAndDeleteIsRefusedWhereItIsZero()
        ' The visit is inserted before the form opens, so Nodes(0) exists when it is selected
        ' later.
        AddPatient(501)
        Sql("INSERT INTO GExamDB (OPDID, VDate, Resph) VALUES (@p0, @p1, '-1.00')", 501, Today)
        glob.od = 501
        ' SignIn(Nothing) deletes the rights row, so Permission leaves A, E and D at 0 and even a
        ' plain save is refused.
        SignIn(Nothing)
        Dim f As New GeneralExamination
        f.Show()
        f.Resphtxt.Text = "+2.00"
        Assert.Equal({"User Doesnot Allowed"}, Answering(Ok, Sub() f.Button3.PerformClick()))
        f.Close()

        ' With add only, editing the selected visit is refused and so is deleting it; the delete
        ' confirmation is still shown first, so the right is checked after the user answers Yes.
        SignIn({1, 0, 0})
        f = New GeneralExamination
        f.Show()
        f.GEVisitHistory.SelectedNode = f.GEVisitHistory.Nodes(0)
        f.Resphtxt.Text = "+2.00"
        Assert.Equal({"User Doesnot Allowed"}, Answering(Ok, Sub() f.Button3.PerformClick()))
        Assert.Equal({"Delete Record, YES, continue!!", "User Doesnot Allowed"}, Answering(DialogResult.Yes, Sub() f.DeleteEntryToolStripMenuItem.PerformClick()))
        ' Neither refused action touched the row.
        Assert.Equal("-1.00", Sql("SELECT Resph FROM GExamDB WHERE OPDID = @p0", 501))
        f.Close()
    End Sub

    <Fact>
    Public Sub CasePaper_CreateReport_HandsOutTheReportInTheComponentsContainer()
        ' Adding the component to a Container gives it a Site, and CreateReport must hand the same
        ' Site to the report it creates.
        Dim container As New System.ComponentModel.Container
        Dim cached As New CachedACasepapaer
        container.Add(cached)
        Dim report = cached.CreateReport()
        Assert.IsType(Of ACasepapaer)(report)
        Assert.Same(cached.Site, report.Site)
        Assert.Equal("ACasepapaer.rpt", report.ResourceName)
    End Sub
End Class
