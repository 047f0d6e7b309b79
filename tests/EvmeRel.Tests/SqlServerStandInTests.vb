' Tests of the SQL Server stand-in: the program's Calendar adapter runs through Mono's
' SqlClient against it; a statement on a missing table raises SqlException.
Imports System.Data.SqlClient

Public Class SqlServerStandInTests

    Private Shared Function ProgramConnection() As SqlConnection
        Return New SqlConnection(Global.EvmeRel.My.MySettings.Default.EvmeRelOrdersConnectionString)
    End Function

    <Fact>
    Public Sub CalendarAdapterFillsSavesAndReadsBack()
        TestDatabase.Fresh()
        Dim ta As New OrdersDataSetTableAdapters.CalendarTableAdapter
        Dim tam As New OrdersDataSetTableAdapters.TableAdapterManager With {.CalendarTableAdapter = ta}
        Dim ds As New OrdersDataSet
        ta.Fill(ds.Calendar)
        Assert.Equal(0, ds.Calendar.Rows.Count)
        Dim first = ds.Calendar.NewCalendarRow()
        first("c_keyweek") = "W1"
        first("c_day01") = "01"
        first("c_amt01") = 12.34D
        first("c_pweek01") = CShort(3)
        ds.Calendar.AddCalendarRow(first)
        tam.UpdateAll(ds)

        ' read back; nchar comes back blank-padded as SQL Server sends it
        ds = New OrdersDataSet
        ta.Fill(ds.Calendar)
        Dim saved = ds.Calendar.Single()
        Assert.Equal("W1 ", saved("c_keyweek"))
        Assert.Equal(12.34D, CDec(saved("c_amt01")))
        Assert.Equal(CShort(3), CShort(saved("c_pweek01")))
        Assert.True(IsDBNull(saved("c_amt02")))

        ' a changed and a new row are saved in one transaction by UpdateAll
        Dim stale = ds.Copy()
        saved("c_amt01") = 99.95D
        Dim second = ds.Calendar.NewCalendarRow()
        second("c_keyweek") = "W2"
        second("c_amt08") = -0.5D
        ds.Calendar.AddCalendarRow(second)
        tam.UpdateAll(ds)
        Dim check As New OrdersDataSet
        ta.Fill(check.Calendar)
        Assert.Equal(2, check.Calendar.Rows.Count)
        Assert.Equal(99.95D, CDec(check.Calendar.Single(Function(r) r("c_keyweek") = "W1 ")("c_amt01")))
        Assert.Equal(-0.5D, CDec(check.Calendar.Single(Function(r) r("c_keyweek") = "W2 ")("c_amt08")))

        ' the adapter's optimistic update from the stale copy matches no row: 0 rows is not success
        CType(stale, OrdersDataSet).Calendar(0)("c_day03") = "03"
        Assert.Throws(Of DBConcurrencyException)(Function() ta.Update(CType(stale, OrdersDataSet).Calendar))

        ' strings compare as SQL Server's default collation: case and trailing blanks don't count
        Using cn As New SqlConnection(Global.EvmeRel.My.MySettings.Default.EvmeRelOrdersConnectionString)
            Using cmd As New SqlCommand("SELECT COUNT(*) FROM dbo.Calendar WHERE c_keyweek = @k", cn)
                cmd.Parameters.AddWithValue("@k", "w2")
                cn.Open()
                Assert.Equal(1, CInt(cmd.ExecuteScalar()))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub MissingTableRaisesSqlException()
        TestDatabase.Fresh()
        Using cn = ProgramConnection()
            cn.Open()
            Using cmd As New SqlCommand("SELECT c_keyid FROM dbo.NoSuchTable", cn)
                Assert.Throws(Of SqlException)(Function() cmd.ExecuteScalar())
            End Using
            Using cmd As New SqlCommand("UPDATE [dbo].[NoSuchTable] SET [c_keyid] = @c_keyid", cn)
                cmd.Parameters.Add("@c_keyid", SqlDbType.NChar).Value = "0001"
                Assert.Throws(Of SqlException)(Function() cmd.ExecuteNonQuery())
            End Using
            ' the connection is still usable afterwards
            Using cmd As New SqlCommand("SELECT COUNT(*) FROM dbo.PrintBatch", cn)
                Assert.Equal(0, CInt(cmd.ExecuteScalar()))
            End Using
        End Using
    End Sub

End Class
