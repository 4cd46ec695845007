Option Explicit On

''' <summary>
''' Handles MS Jet databases, including creating new ones, modifying existing ones, etc.
''' Note that these routines manage or open the database.  
''' The caller is responsible for any Insert, Update, Delete from the resulting recordsets.
''' </summary>
''' <remarks></remarks>
Public Class MSJetDB

#Region " Constructor "

    ''' <summary>
    ''' Jet 4.0 OLE DB provider. Each method appends the filename to it as the Data Source.
    ''' </summary>
    Private Const cJetDbProvider As String = "Provider=Microsoft.Jet.OLEDB.4.0"

#End Region

#Region " Methods "

    ''' <summary>
    ''' Create a new MSJet database.
    ''' </summary>
    ''' <param name="filename"></param>
    ''' <returns>Returns True after the database is created, else False.</returns>
    ''' <remarks></remarks>
    Public Shared Function CreateDB(ByVal filename As String) As Boolean
        ' See http://www.microsoft.com/technet/scriptcenter/resources/officetips/common/ofadox2.mspx

        Dim cat As ADOX.Catalog
        Dim connectionString As String

        ' A semicolon would end the Data Source value and start another connection-string
        ' keyword, so such names are refused before the string is built.
        If filename.IndexOf(";"c) <> -1 Then
            MessageRaising.RaiseMessage( _
                MessageCategoryEnum.Error, _
                "WELTAREL-0042", _
                "Can't create Jet database. Illegal filename.", _
                "Filename=""" & filename & """")
            Return False
        End If

        ' Semicolons were already rejected above, so the filename comes back unchanged here.
        filename = CheckForInjection(filename)

        ' Example: "C:\x.mdb" gives "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=C:\x.mdb".
        connectionString = cJetDbProvider & "; Data Source=" & filename

        Try
            ' Create and assign a new Catalog object
            cat = New ADOX.Catalog()
            ' Create the new MS Access database using the connection string
            cat.Create(connectionString)

        Catch ex As Exception
            MessageRaising.RaiseMessage( _
                MessageCategoryEnum.Error, _
                "WELTAREL-0043", _
                "Can't create Jet database.", _
                "Path=""" & filename & """", "Msg=" & ex.Message)
            Return False

        Finally
            ' Runs on both the success and the failure path, dropping the catalog reference
            ' before returning.
            cat = Nothing
        End Try

        ' True only when Create did not throw.
        Return True

    End Function

    ''' <summary>
    ''' Open a MSJet database for read/write.
    ''' </summary>
    ''' <param name="filename"></param>
    ''' <returns>Returns the database connection if successful, else Nothing.</returns>
    ''' <remarks></remarks>
    Public Shared Function OpenDB(ByVal filename As String) As System.Data.IDbConnection
        Dim connectionString As String
        Dim dbConnection As System.Data.IDbConnection

        If filename.IndexOf(";"c) <> -1 Then
            MessageRaising.RaiseMessage( _
               MessageCategoryEnum.Error, _
                "WELTAREL-0036", _
                "Can't open Jet database. Illegal filename.", _
                "Filename=""" & filename & """")
            Return Nothing
        End If

        filename = CheckForInjection(filename)

        connectionString = cJetDbProvider & "; Data Source=" & filename

        ' On success the caller owns the open connection and must close it. On failure Nothing
        ' is returned.
        Try
            dbConnection = New System.Data.OleDb.OleDbConnection(connectionString)
            dbConnection.Open()

        Catch ex As Exception
            MessageRaising.RaiseMessage( _
                MessageCategoryEnum.Error, _
                "WELTAREL-0037", _
                "Can't open Jet database.", _
                "Path=""" & filename & """", "Msg=" & ex.Message)
            Return Nothing
        End Try

        Return dbConnection

    End Function

    ''' <summary>
    ''' Build a DataReader for read-only access to the database with the specified SQL stmt.
    ''' The caller is responsible for closing the returned reader (dr.Close()) when done processing all the results.
    ''' </summary>
    ''' <param name="cn">Database connection.</param>
    ''' <param name="sql">SQL stmt</param>
    ''' <returns>Returns the data reader if successful, else Nothing.</returns>
    ''' <remarks></remarks>
    Public Shared Function GetDataReader(ByVal cn As System.Data.IDbConnection, ByVal sql As String) As System.Data.IDataReader
        Dim cmdGetData As System.Data.IDbCommand
        Dim dr As System.Data.IDataReader

        If cn Is Nothing Then
            MessageRaising.RaiseMessage( _
              MessageCategoryEnum.Error, _
              "WELTAREL-0038", _
              "Connection is Nothing.")
            Return Nothing
        End If

        ' Only the Open state is accepted. A connection in any other state is refused with a
        ' message.
        If cn.State <> ConnectionState.Open Then
            MessageRaising.RaiseMessage( _
            MessageCategoryEnum.Error, _
            "WELTAREL-0040", _
            "Connection is not open.", _
            "DB=" & cn.Database, "State=" & cn.State.ToString)
            Return Nothing
        End If

        Try
            cmdGetData = cn.CreateCommand
            cmdGetData.CommandType = CommandType.Text
            cmdGetData.CommandText = sql

            ' SingleResult asks for only the first result set. The reader holds the connection
            ' until the caller closes it.
            dr = cmdGetData.ExecuteReader(CommandBehavior.SingleResult)

        Catch ex As Exception
            ' The detail values are joined as "DB=...; Msg=...; SQL=...".
            MessageRaising.RaiseMessage( _
                MessageCategoryEnum.Error, _
                "WELTAREL-0041", _
                "Error while attempting to run query.", _
                "DB=" & cn.Database, "Msg=" & ex.Message, "SQL=" & sql)
            Return Nothing
        End Try

        Return dr

    End Function

    ''' <summary>
    ''' Execute the query (SQL) on the database.
    ''' </summary>
    ''' <param name="cn"></param>
    ''' <param name="sql"></param>
    ''' <returns>Returns True if successful, else False.</returns>
    ''' <remarks></remarks>
    Public Shared Function ExecuteNonQuerySQL(ByVal cn As System.Data.IDbConnection, ByVal sql As String) As Boolean
        Dim cmd As System.Data.IDbCommand

        If cn Is Nothing Then
            MessageRaising.RaiseMessage( _
              MessageCategoryEnum.Error, _
              "WELTAREL-0044", _
              "Connection is Nothing.")
            Return False
        End If

        If cn.State <> ConnectionState.Open Then
            MessageRaising.RaiseMessage( _
            MessageCategoryEnum.Error, _
            "WELTAREL-0046", _
            "Connection is not open.", _
            "DB=" & cn.Database, "State=" & cn.State.ToString)
            Return False
        End If

        Try
            cmd = cn.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sql
            ' The affected-row count is discarded, so a statement that changes zero rows still
            ' returns True.
            cmd.ExecuteNonQuery()
            cmd = Nothing

        Catch ex As Exception
            MessageRaising.RaiseMessage( _
                MessageCategoryEnum.Error, _
                "WELTAREL-0047", _
                "Error while attempting to execute query.", _
                "DB=" & cn.Database, "Msg=" & ex.Message, "SQL=" & sql)
            ' Stops only in debug builds. A release build just returns False after the
            ' message.
            Debug.Assert(False, "[WELTAREL-0074] SQL statement failed; " & ex.Message, sql)
            Return False
        End Try

        Return True

    End Function

#End Region

    ''' <summary>
    ''' Returns "" when the filename contains a semicolon, otherwise the filename unchanged.
    ''' </summary>
    Private Shared Function CheckForInjection(ByVal filename As String) As String

        If filename.IndexOf(";"c) >= 0 Then
            Return ""
        Else
            Return filename
        End If

    End Function
End Class
