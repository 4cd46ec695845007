Imports System.IO
Imports Breeze.General
Imports Mono.Data.Sqlite

' Jet's OleDb provider can't run under Mono: an SQLite connection stands for the open IDbConnection.
Public Class MSJetDBTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own file name in the temp folder, so tests never share a
    ''' database file.
    ''' </summary>
    Private ReadOnly mFile As String = Path.Combine(Path.GetTempPath(), "general-" & Guid.NewGuid().ToString("N") & ".mdb")

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Clearing the SQLite pools releases connections that could still hold the file, so the
        ' delete can succeed.
        SqliteConnection.ClearAllPools()
        File.Delete(mFile)
    End Sub

    <Fact>
    Public Sub CreateDB_ThenExecuteAndRead()
        ' CreateDB makes the file, and the test then opens it with SQLite and passes that open
        ' connection to the MSJetDB helpers.
        Assert.True(MSJetDB.CreateDB(mFile))
        Assert.True(File.Exists(mFile))
        Using cn As New SqliteConnection("Data Source=" & mFile)
            cn.Open()
            Assert.True(MSJetDB.ExecuteNonQuerySQL(cn, "CREATE TABLE T (Id INTEGER, Name TEXT)"))
            Assert.True(MSJetDB.ExecuteNonQuerySQL(cn, "INSERT INTO T VALUES (1, 'one')"))
            Using dr = MSJetDB.GetDataReader(cn, "SELECT Name FROM T WHERE Id = 1")
                Assert.True(dr.Read())
                Assert.Equal("one", dr.GetString(0))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub CreateDB_RefusesSemicolonAndExistingFile()
        Using c As New Captured
            ' A semicolon in the path is refused by CreateDB and OpenDB, and no file appears; a
            ' file that already exists is then refused as well. Three messages come in that order.
            Assert.False(MSJetDB.CreateDB(mFile & ";Mode=Share"))
            Assert.Null(MSJetDB.OpenDB(mFile & ";Mode=Share"))
            Assert.False(File.Exists(mFile))
            File.WriteAllText(mFile, "")
            Assert.False(MSJetDB.CreateDB(mFile))
            Assert.Equal("WELTAREL-0042,WELTAREL-0036,WELTAREL-0043", c.Sources)
        End Using
    End Sub

    ' Missing and closed connections are refused; a failing statement is reported with its SQL.
    <Fact>
    Public Sub MissingClosedOrFailing_AreReported()
        ' cn stays closed until after the second pair of calls: the first pair fails for Nothing,
        ' the second for the closed state, and the last for the missing table, each raising its
        ' own code.
        Using c As New Captured, cn As New SqliteConnection("Data Source=" & mFile)
            Assert.Null(MSJetDB.GetDataReader(Nothing, "SELECT 1"))
            Assert.False(MSJetDB.ExecuteNonQuerySQL(Nothing, "SELECT 1"))
            Assert.Null(MSJetDB.GetDataReader(cn, "SELECT 1"))
            Assert.False(MSJetDB.ExecuteNonQuerySQL(cn, "SELECT 1"))
            cn.Open()
            Assert.Null(MSJetDB.GetDataReader(cn, "SELECT * FROM Missing"))
            Assert.False(MSJetDB.ExecuteNonQuerySQL(cn, "DELETE FROM Missing"))
            Assert.Equal("WELTAREL-0038,WELTAREL-0044,WELTAREL-0040,WELTAREL-0046,WELTAREL-0041,WELTAREL-0047", c.Sources)
            ' Item 2 is the reader's closed-connection report, which ends with the state; item 5
            ' is the failed statement, which ends with its SQL.
            Assert.EndsWith("; State=Closed", c.Items(2).DetailText)
            Assert.EndsWith("; SQL=DELETE FROM Missing", c.Items(5).DetailText)
        End Using
    End Sub

End Class
