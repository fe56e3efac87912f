' Holds the Access file names and one shared Jet 4.0 OleDb connection per database. The helpers in
' Module_fun open and close this one conn_main object around each command.
Imports System.Data.OleDb
Module Module_con
    Public Quarinor_Main As String = "Quarinor_Main.mdb"
    Public Quarinor_db As String = "Quarinor_db.mdb"
    Public dbLigan As String = "db\Ligan_db.mdb"

    Public connString_main As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source= db\" & Quarinor_Main & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
    Public conn_main As New OleDbConnection(connString_main)

    Public connString_Ligan As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & dbLigan & ";Jet OLEDB:Database Password= ;"
    Public conn_Ligan As New OleDbConnection(connString_Ligan)
End Module
