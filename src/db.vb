Imports System.Data.OleDb

Public Module db
    ' The one connection the windows share; the start opens it.
    Public conn As New OleDbConnection(My.MySettings.Default.cattleConnectionString)
End Module
