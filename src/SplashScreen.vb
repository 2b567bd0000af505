''' <summary>
''' The main window: takes the visit or admission number into glob.od and opens a screen for it.
''' </summary>
Public Class SplashScreen
    Dim G As New glob

    ''' <summary>
    ''' Sets G.od from the number box; an empty or non-numeric number opens nothing.
    ''' </summary>
    Private Function TakeNumber() As Boolean
        If Not IsNumeric(NoTxt.Text) Then
            MsgBox("Please Fill OPD / Admission No. !!!")
            NoTxt.Focus()
            Return False
        End If
        G.od = CInt(NoTxt.Text)
        Return True
    End Function

    Private Sub GEButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GEButton.Click
        If TakeNumber() Then Call New GeneralExamination().Show()
    End Sub

    Private Sub LaserButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LaserButton.Click
        If TakeNumber() Then Call New Laser().Show()
    End Sub

    Private Sub RefButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefButton.Click
        If TakeNumber() Then Call New RefLetter().Show()
    End Sub
End Class
