' Wraps an embedded Firebird database file behind shared methods that create, read, save and
' delete LLBLGen entities. Public overloads turn away Nothing and pick the file, either DataPath
' or a given folder plus DatabaseName. They then pass to private helpers that open one
' DataAccessAdapter per call, show any exception in a message box and return a Boolean. Every
' connection string comes from GetConnectionString, which rewrites the one shared builder sqlCon.
' RunScript and the count-limited load read shared state set just before them, so those calls
' depend on order. Creating a database deletes any file at the target path first.
Imports SolnoBex.Data.DatabaseSpecific
Imports DevExpress.XtraEditors
Imports FirebirdSql.Data.Isql
Imports FirebirdSql.Data.FirebirdClient
Imports System.Reflection
Imports System.IO
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports System.ComponentModel

Public Class Database


    ''' <summary>
    ''' Connection string used only by the count-limited LoadCollection; GetCollection with a count
    ''' sets it immediately before that call, so the two must stay paired.
    ''' </summary>
    Friend Shared Connection As String


#Region " Enums "

    Public Enum VersionCheck
        Failed = 0
        Equal = 1
        DatabaseIsMoreNew = 2
        DatabaseIsOlder = 3
        DatabaseNotFound = 4
    End Enum

#End Region

#Region " Variables "

    Public Shared DirectoryPath As String = Application.StartupPath
    Public Shared DatabaseName As String = "SOLNOBEX.tgr"
    ''' <summary>
    ''' DataPath is built once when the class is first used, so later changes to DirectoryPath or
    ''' DatabaseName do not reach it; with a startup folder of C:\App it is C:\App\SOLNOBEX.tgr.
    ''' </summary>
    Public Shared DataPath As String = DirectoryPath + "\" + DatabaseName
    ''' <summary>
    ''' One builder shared by every call: each GetConnectionString overwrites its database path and
    ''' returns the resulting string, and RunScript connects with whatever was written last.
    ''' </summary>
    Private Shared sqlCon As New FbConnectionStringBuilder
    Private SaveFileDialog1 As New SaveFileDialog
    Private OpenFileDialog1 As New OpenFileDialog

#Region "Threading Backup"

    Private WithEvents BackupWorker As New BackgroundWorker
    Private WithEvents RestoreWorker As New BackgroundWorker
    Private Path As String

#End Region

#End Region

#Region " Public Methods "

    ''' <summary>
    ''' Clears every Firebird connection pool and returns True in all cases.
    ''' </summary>
    Public Shared Function CloseAllConnections() As Boolean
        FbConnection.ClearAllPools()
        Return True
    End Function

#End Region

#Region " Database Opening and Closing and Check "

    Public Shared Function GetDataPath() As String
        Return (DataPath)
    End Function

#End Region

#Region " Database Creation "

    Public Shared Function GetDataDirectory() As String
        Return (DirectoryPath)
    End Function

#Region " Creation Methods "

#Region " Directory Generator "

    ''' <summary>
    ''' Returns True when the startup directory exists or could be created; on a creation failure it
    ''' shows a message and returns False.
    ''' </summary>
    Private Shared Function DirectoryExists() As Boolean
        Dim di As New DirectoryInfo(DirectoryPath)
        If di.Exists = True Then
            Return True
        Else
            Try
                Directory.CreateDirectory(DirectoryPath)
                Return True
            Catch ex As Exception
                XtraMessageBox.Show("Could not create directory")
                Return False
            End Try
        End If
    End Function

#End Region

    ''' <summary>
    ''' Targets the folder plus DatabaseName, so D:\Data becomes D:\Data\SOLNOBEX.tgr, and
    ''' overwrites any file already there.
    ''' </summary>
    Public Shared Function CreateDatabase(ByVal path As String) As Boolean
        Return (GenerateDatabase(path + "\" + DatabaseName))
    End Function

    Public Shared Function CreateDatabase() As Boolean
        Return (GenerateDatabase(DataPath))
    End Function

    ''' <summary>
    ''' Builds a fresh database from the CreateDatabase.sql script embedded in this assembly,
    ''' returning True only when creation and every script statement succeed.
    ''' </summary>
    Private Shared Function GenerateDatabase(ByVal Path As String) As Boolean

        Dim SQLReader As TextReader = Nothing
        Try
            ' Pools are cleared first so no pooled connection keeps the old file open while it is
            ' deleted.
            ClearAllPools()
            If File.Exists(Path) = True Then
                File.Delete(Path)
            End If
            Dim currentAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
            ' If the resource name is not found, the stream is Nothing and the StreamReader
            ' constructor throws; the error is shown and the old file stays deleted.
            SQLReader = New StreamReader(currentAssembly.GetManifestResourceStream("CreateDatabase.sql"))
            ' Page size 4096 with forced writes and overwrite on; this GetConnectionString call
            ' also points sqlCon at Path, which RunScript depends on next.
            FbConnection.CreateDatabase(GetConnectionString(Path), 4096, True, True)
            ' A failed script leaves the new file on disk and returns False after clearing the
            ' pools.
            If RunScript(SQLReader) = False Then
                ClearAllPools()
                Return (False)
            End If
            Return (True)
        Catch ex As Exception
            ' After the message the function falls through to End Function and returns the default
            ' False.
            XtraMessageBox.Show(ex.ToString, "Database Creation Error")
        Finally
            ' The reader, and the resource stream under it, are closed on every path.
            If SQLReader IsNot Nothing Then SQLReader.Close()
        End Try

    End Function

    Public Shared Sub ClearAllPools()
        FbConnection.ClearAllPools()
    End Sub

    ''' <summary>
    ''' Parses the whole script into statements and runs them as one batch on a connection built
    ''' from sqlCon, so the caller must set sqlCon's database first. Any parse or execution error is
    ''' shown and gives False.
    ''' </summary>
    Private Shared Function RunScript(ByVal SQL As TextReader) As Boolean
        Dim Entry As FbStatement
        Dim DatabaseScript As New FbScript(SQL.ReadToEnd())
        Try
            DatabaseScript.Parse()
            Using Connection As New FbConnection(sqlCon.ToString())
                Dim Batch As New FbBatchExecution(Connection)
                For Each Entry In DatabaseScript.Results
                    Batch.Statements.Add(Entry)
                Next
                Batch.Execute()
            End Using
            DatabaseScript = Nothing
            Entry = Nothing
            Return (True)
        Catch ex As Exception
            XtraMessageBox.Show(ex.ToString)
            DatabaseScript = Nothing
            Entry = Nothing
            Return (False)
        End Try
    End Function

    ''' <summary>
    ''' Sets embedded mode, the target file and fixed credentials on the shared builder, then
    ''' returns its string; the builder keeps these values for later readers.
    ''' </summary>
    Private Shared Function GetConnectionString(ByVal FullPath As String) As String
        sqlCon.ServerType = FbServerType.Embedded
        sqlCon.Database = FullPath
        sqlCon.UserID = "DbUser"
        sqlCon.Password = "<password>"
        ' Pooled connections are closed later on the pool's own threads, where embedded Firebird 3
        ' on Linux can hang; unpooled, each closes when its user is done with it.
        sqlCon.Pooling = False
        Return sqlCon.ToString
    End Function

#End Region

    ''' <summary>
    ''' Commits every queued action of the unit of work against the default file; unlike the other
    ''' helpers it shows no message and reports any failure only as False.
    ''' </summary>
    Public Shared Function CommitUnitOfWork(ByVal Work As UnitOfWork2) As Boolean
        Try
            Using adapter As New DataAccessAdapter
                adapter.ConnectionString = GetConnectionString(DataPath)
                Work.Commit(adapter)
            End Using
            Return (True)
        Catch ex As Exception
            Return (False)
        End Try
    End Function

#End Region

#Region " Get Methods "

    ''' <summary>
    ''' The GetCollection overloads load rows into the passed collection in place and return
    ''' nothing; Nothing is ignored, and load errors appear only as a message box.
    ''' </summary>
    Public Shared Sub GetCollection(ByVal Entities As IEntityCollection2)
        If Entities Is Nothing = True Then Exit Sub
        LoadCollection(Entities, DataPath)
    End Sub

    Public Shared Sub GetCollection(ByVal Entities As IEntityCollection2, ByVal count As Integer)
        If Entities Is Nothing = True Then Exit Sub
        ' Connection must be set here because this LoadCollection overload reads the shared field
        ' instead of taking a path.
        Connection = GetConnectionString(DataPath)
        LoadCollection(Entities, count)
    End Sub

    Public Shared Sub GetCollection(ByVal Entities As IEntityCollection2, ByVal relation As IRelationPredicateBucket)
        If Entities Is Nothing = True Then Exit Sub
        LoadCollection(Entities, relation, DataPath)
    End Sub

    Public Shared Sub GetCollection(ByVal Entities As IEntityCollection2, ByVal relation As IRelationPredicateBucket, ByVal Prefetch As IPrefetchPath2)
        If Entities Is Nothing = True Then Exit Sub
        LoadCollection(Entities, relation, Prefetch, DataPath)
    End Sub

    ''' <summary>
    ''' FullPath is a folder and the file name is appended, so C:\Backup reads
    ''' C:\Backup\SOLNOBEX.tgr.
    ''' </summary>
    Public Shared Sub GetCollection(ByVal Entities As IEntityCollection2, ByVal FullPath As String)
        If Entities Is Nothing = True Then Exit Sub
        LoadCollection(Entities, FullPath + "\" + DatabaseName)
    End Sub

    Public Shared Sub GetCollection(ByVal Entities As IEntityCollection2, ByVal relation As IRelationPredicateBucket, ByVal FullPath As String)
        If Entities Is Nothing = True Then Exit Sub
        LoadCollection(Entities, relation, FullPath + "\" + DatabaseName)
    End Sub

    Public Shared Sub GetCollection(ByVal Entities As IEntityCollection2, ByVal relation As IRelationPredicateBucket, ByVal Prefetch As IPrefetchPath2, ByVal FullPath As String)
        If Entities Is Nothing = True Then Exit Sub
        LoadCollection(Entities, relation, Prefetch, FullPath + "\" + DatabaseName)
    End Sub

#Region " Collection Load Methods "

    ''' <summary>
    ''' A Nothing filter fetches every row of the collection's entity type.
    ''' </summary>
    Private Shared Function LoadCollection(ByVal entities As IEntityCollection2, ByVal FullPath As String) As Boolean
        Try
            Using adapter As New DataAccessAdapter
                adapter.ConnectionString = GetConnectionString(FullPath)
                adapter.FetchEntityCollection(entities, Nothing)
                adapter.CloseConnection()
                Return (True)
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(ex.ToString, "Error Loading Records")
            Return (False)
        End Try
    End Function

    ''' <summary>
    ''' count caps how many rows the fetch returns; no filter or sort is applied.
    ''' </summary>
    Private Shared Function LoadCollection(ByVal entities As IEntityCollection2, ByVal count As Integer) As Boolean
        Try
            Using adapter As New DataAccessAdapter
                adapter.ConnectionString = Connection
                adapter.FetchEntityCollection(entities, Nothing, count, Nothing)
                adapter.CloseConnection()
                Return (True)
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(ex.ToString, "Error Loading Records")
            Return (False)
        End Try
    End Function

    ''' <summary>
    ''' The bucket's predicates and relations filter the fetched rows.
    ''' </summary>
    Private Shared Function LoadCollection(ByVal entities As IEntityCollection2, ByVal relation As IRelationPredicateBucket, ByVal FullPath As String) As Boolean
        Try
            Using adapter As New DataAccessAdapter
                adapter.ConnectionString = GetConnectionString(FullPath)
                adapter.FetchEntityCollection(entities, relation)
                adapter.CloseConnection()
                Return (True)
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(ex.ToString, "Error Loading Records")
            Return (False)
        End Try
    End Function

    ''' <summary>
    ''' Also fetches the related entities named in the prefetch path into the loaded entities.
    ''' </summary>
    Private Shared Function LoadCollection(ByVal entities As IEntityCollection2, ByVal relation As IRelationPredicateBucket, ByVal Prefetch As IPrefetchPath2, ByVal FullPath As String) As Boolean
        Try
            Using adapter As New DataAccessAdapter
                adapter.ConnectionString = GetConnectionString(FullPath)
                adapter.FetchEntityCollection(entities, relation, Prefetch)
                adapter.CloseConnection()
                Return (True)
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(ex.ToString, "Error Loading Records")
            Return (False)
        End Try
    End Function


#End Region

#End Region

#Region " Delete Methods "

    ''' <summary>
    ''' Exit Function on Nothing returns the default False.
    ''' </summary>
    Public Shared Function DeleteCollection(ByVal Entities As IEntityCollection2) As Boolean
        If Entities Is Nothing = True Then Exit Function
        Return (DeleteEntityCollection(Entities, DataPath))
    End Function

    Public Shared Function DeleteCollection(ByVal Entities As IEntityCollection2, ByVal FullPath As String) As Boolean
        If Entities Is Nothing = True Then Exit Function
        Return (DeleteEntityCollection(Entities, FullPath + "\" + DatabaseName))
    End Function

#Region " Delete Collection Method "

    ''' <summary>
    ''' Deletes each entity of the collection from the file; the Boolean reports success, or False
    ''' after a shown exception.
    ''' </summary>
    Private Shared Function DeleteEntityCollection(ByVal Entities As IEntityCollection2, ByVal FullPath As String) As Boolean
        Try
            Using adapter As New DataAccessAdapter
                adapter.ConnectionString = GetConnectionString(FullPath)
                adapter.DeleteEntityCollection(Entities)
                adapter.CloseConnection()
                Return (True)
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(ex.ToString, "Error Deleting Record")
            Return (False)
        End Try
    End Function

#End Region

#End Region

#Region " Save Methods "

    ''' <summary>
    ''' Nothing gives False; otherwise this returns the result of SaveSingleEntity against the
    ''' default file.
    ''' </summary>
    Public Shared Function SaveEntity(ByVal Entity As IEntity2) As Boolean
        If Entity Is Nothing = True Then Return (False)
        Return (SaveSingleEntity(Entity, DataPath))
    End Function

    Public Shared Function SaveEntity(ByVal Entity As IEntity2, ByVal FullPath As String) As Boolean
        If Entity Is Nothing = True Then Return (False)
        Return (SaveSingleEntity(Entity, FullPath + "\" + DatabaseName))
    End Function

#Region " Save Collection Method "

    ''' <summary>
    ''' Always writes to the default file; entities are refetched after saving, and related entities
    ''' are not saved because recursion is off.
    ''' </summary>
    Public Shared Function SaveCollection(ByVal Entities As IEntityCollection2) As Boolean
        Try
            Using adapter As New DataAccessAdapter
                adapter.ConnectionString = GetConnectionString(DataPath)
                adapter.SaveEntityCollection(Entities, True, False)
                adapter.CloseConnection()
                Return (True)
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(ex.ToString, "Error Saving Records")
            Return (False)
        End Try
    End Function

#End Region

#Region " Save Single Entity Method "

    ''' <summary>
    ''' Saves the entity with refetch and recursion on, so dirty related entities reachable from it
    ''' are saved too; returns the adapter's own result, which can be False without an exception.
    ''' </summary>
    Private Shared Function SaveSingleEntity(ByVal Entity As IEntity2, ByVal FullPath As String) As Boolean

        Try
            Using adapter As New DataAccessAdapter
                adapter.ConnectionString = GetConnectionString(FullPath)
                Return (adapter.SaveEntity(Entity, True, True))
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(ex.ToString, "Error Saving Record")
            Return (False)
        End Try
    End Function

#End Region

#End Region

#Region " Delete Entity Methods "

    ''' <summary>
    ''' Returns False on Nothing, else the adapter's result for deleting this one entity.
    ''' </summary>
    Public Shared Function DeleteEntity(ByVal Entity As IEntity2) As Boolean
        If Entity Is Nothing = True Then Exit Function
        Return (DeleteSingleEntity(Entity, DataPath))
    End Function

    Public Shared Function DeleteEntity(ByVal Entity As IEntity2, ByVal FullPath As String) As Boolean
        If Entity Is Nothing = True Then Exit Function
        Return (DeleteSingleEntity(Entity, FullPath + "\" + DatabaseName))
    End Function

#Region " Delete Single Entity Method "

    Private Shared Function DeleteSingleEntity(ByVal Entity As IEntity2, ByVal FullPath As String) As Boolean
        Try
            Using adapter As New DataAccessAdapter
                adapter.ConnectionString = GetConnectionString(FullPath)
                Return (adapter.DeleteEntity(Entity))
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(ex.ToString, "Error Deleting Record")
            Return (False)
        End Try
    End Function

#End Region

#End Region

#Region " Refresh Methods "

    ''' <summary>
    ''' The GetEntity overloads refill the passed entity in place from its primary key values;
    ''' neither results nor failures are returned.
    ''' </summary>
    Public Shared Sub GetEntity(ByVal Entity As IEntity2)
        If Entity Is Nothing = True Then Exit Sub
        LoadSingleEntity(Entity, DataPath)
    End Sub

    ''' <summary>
    ''' A Nothing prefetch path skips the load entirely rather than fetching the entity alone.
    ''' </summary>
    Public Shared Sub GetEntity(ByVal Entity As IEntity2, ByVal Prefetch As IPrefetchPath2)
        If Entity Is Nothing = True Then Exit Sub
        If Prefetch Is Nothing = True Then Exit Sub
        LoadSingleEntity(Entity, Prefetch, DataPath)
    End Sub

    Public Shared Sub GetEntity(ByVal Entity As IEntity2, ByVal FullPath As String)
        If Entity Is Nothing = True Then Exit Sub
        LoadSingleEntity(Entity, FullPath + "\" + DatabaseName)
    End Sub

    Public Shared Sub GetEntity(ByVal Entity As IEntity2, ByVal Prefetch As IPrefetchPath2, ByVal FullPath As String)
        If Entity Is Nothing = True Then Exit Sub
        If Prefetch Is Nothing = True Then Exit Sub
        LoadSingleEntity(Entity, Prefetch, FullPath + "\" + DatabaseName)
    End Sub

#Region " Collection Load Method "

    ''' <summary>
    ''' FetchEntity reads the row whose key matches the entity's primary key fields and overwrites
    ''' its field values.
    ''' </summary>
    Private Shared Function LoadSingleEntity(ByVal Entity As IEntity2, ByVal FullPath As String) As Boolean
        Try
            Using adapter As New DataAccessAdapter
                adapter.ConnectionString = GetConnectionString(FullPath)
                adapter.FetchEntity(Entity)
                adapter.CloseConnection()
                Return (True)
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(ex.ToString, "Error Loading Record")
            Return (False)
        End Try
    End Function


    ''' <summary>
    ''' Fetches the entity and then the related entities named by the prefetch path.
    ''' </summary>
    Private Shared Function LoadSingleEntity(ByVal Entity As IEntity2, ByVal Prefetch As IPrefetchPath2, ByVal FullPath As String) As Boolean
        Try
            Using adapter As New DataAccessAdapter
                adapter.ConnectionString = GetConnectionString(FullPath)
                adapter.FetchEntity(Entity, Prefetch)
                adapter.CloseConnection()
                Return (True)
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(ex.ToString, "Error Loading Record")
            Return (False)
        End Try
    End Function

#End Region

#End Region

End Class
