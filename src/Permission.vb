Imports System.Data.SqlClient

''' <summary>
''' The signed-in user's rights, read from UserRights: A add, E edit, D delete; 0 is not allowed.
''' A user without a row has no rights.
''' </summary>
Public Class Permission
    Public A As Integer
    Public E As Integer
    Public D As Integer

    Public Sub New()
        Using cn As New SqlConnection(My.MySettings.Default.OPDConnectionString)
            Dim cmd As New SqlCommand("SELECT A, E, D FROM UserRights WHERE UserName = @UserName", cn)
            cmd.Parameters.AddWithValue("@UserName", My.User.Name)
            cn.Open()
            Dim R As SqlDataReader = cmd.ExecuteReader()
            If R.Read() Then
                A = R(0)
                E = R(1)
                D = R(2)
            End If
        End Using
    End Sub
End Class
