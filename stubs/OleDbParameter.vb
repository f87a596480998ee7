' Stand-in: Mono does not implement System.Data.OleDb (its OleDbParameter throws NotImplementedException).
' The program's data runs on SQLite, so a parameter that DoCmd builds as OleDb.OleDbParameter only
' carries its name and value, which INIT hands on to the SQLite command.
Namespace OleDb
    Public Class OleDbParameter
        Inherits Common.DbParameter

        Public Sub New(name As String, value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Overrides Property DbType As DbType
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
        End Sub
    End Class
End Namespace
