' The page's data: one DataSet XML file with its schema, named by the DataFile setting in
' web.config. Each call reads the file afresh; writes are serialized under one lock and saved at once.
Imports System.Configuration
Imports System.Web.Hosting

Namespace Passwordstate

    Public Class Database

        Private Shared ReadOnly DataLock As New Object

        Private Shared Function DataFilePath() As String
            Return HostingEnvironment.MapPath(ConfigurationManager.AppSettings("DataFile"))
        End Function

        Public Shared Function Load() As DataSet
            Dim ds As New DataSet
            SyncLock DataLock
                ds.ReadXml(DataFilePath(), XmlReadMode.ReadSchema)
            End SyncLock
            Return ds
        End Function

        ' Loads the data, lets the caller change it, and saves it, all under the one lock.
        Public Shared Sub Update(ByVal Change As Action(Of DataSet))
            SyncLock DataLock
                Dim ds As New DataSet
                ds.ReadXml(DataFilePath(), XmlReadMode.ReadSchema)
                Change(ds)
                ds.WriteXml(DataFilePath(), XmlWriteMode.WriteSchema)
            End SyncLock
        End Sub

        Public Shared Function Settings() As DataRow
            Return Load().Tables("Settings").Rows(0)
        End Function

        ' The rows of the table whose column holds the value.
        Public Shared Function FindRows(ByVal Table As DataTable, ByVal Column As String, ByVal Value As Object) As List(Of DataRow)
            Dim found As New List(Of DataRow)
            For Each dr As DataRow In Table.Rows
                If dr.Item(Column).Equals(Value) Then
                    found.Add(dr)
                End If
            Next
            Return found
        End Function

    End Class

End Namespace
