' Keeps app-wide state: one shared SQL connection built from the saved connection string, and
' fields describing the current user.
Imports System.Data.SqlClient

Module mPublichVars
    Public con As New SqlClient.SqlConnection(My.Settings.myWordsDatabaseConnectionString)
    Private userCmd As New SqlCommand
    Private userDr As SqlDataReader

    Public userClass As String
    Public userID As Integer
    Public userType As String
    ''' <summary>
    ''' Set from the stored userName setting when the module is first used.
    ''' </summary>
    Public userName As String = My.Settings.userName

    Public wordApproved As Boolean = False
End Module
