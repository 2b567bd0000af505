Imports System.Data.SqlClient
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the program's own connection setting, rights for the user that the program
''' signs in, and the message boxes that the forms show, read and answered.
''' </summary>
Module Clinic
    Public ReadOnly Connection As String = VeldaBex.My.MySettings.Default.OPDConnectionString

    ''' <summary>Runs SQL with its values as parameters @p0, @p1 ...; returns the first column of the first row.</summary>
    Function Sql(text As String, ParamArray values() As Object) As Object
        Using cn As New SqlConnection(Connection)
            Dim cmd As New SqlCommand(text, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Signs in as MyApplication does (Windows mode) and gives that user these rights; Nothing removes them.</summary>
    Sub SignIn(Optional rights As Integer() = Nothing)
        Dim signIn As New VeldaBex.My.MyApplication
        Dim user = VeldaBex.My.MyProject.User.Name
        Sql("DELETE FROM UserRights WHERE UserName = @p0", user)
        If rights IsNot Nothing Then Sql("INSERT INTO UserRights (UserName, A, E, D) VALUES (@p0, @p1, @p2, @p3)", user, rights(0), rights(1), rights(2))
    End Sub

    Sub AddPatient(opd As Integer)
        Sql("INSERT INTO Pview (OPDID, VDate, FName, LName, Address, City, Phone, Doctor) VALUES (@p0, @p1, 'Asha', 'Rao', 'Main St', 'Pune', '555-0101', 'Dr. Iyer')", opd, Today)
    End Sub

    Sub AddAdmission(admit As Integer, opd As Integer)
        Sql("INSERT INTO APview (AdmitID, OPDID, AdmitDate, FName, LName, Age, Gender, Phone, Doctor, Bed, Diagnosis, Ward) VALUES (@p0, @p1, @p2, 'Ravi', 'Nair', 61, 'M', '555-0102', 'Dr. Menon', 'B-4', 'Diabetic retinopathy', 'East')", admit, opd, Today)
    End Sub

    ''' <summary>Runs act, answering every message box it shows with answer; returns their texts in order.</summary>
    Function Answering(answer As DialogResult, act As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick,
            Sub()
                For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                    If f.GetType().Name = "MessageBoxForm" AndAlso f.DialogResult = DialogResult.None Then
                        texts.Add(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
                        f.DialogResult = answer
                    End If
                Next
            End Sub
        timer.Start()
        Try
            act()
        Finally
            timer.Dispose()
        End Try
        Return texts
    End Function
End Module
