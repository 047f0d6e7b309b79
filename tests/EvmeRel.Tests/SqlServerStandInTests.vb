' Tests of the SQL Server stand-in (issue 3): the first commit's Calendar adapter SQL runs through
' Mono's SqlClient against it; a statement on a missing table raises SqlException.
Imports System.Data.SqlClient

Public Class SqlServerStandInTests

    Private Shared Function ProgramConnection() As SqlConnection
        Return New SqlConnection(Global.EvmeRel.My.MySettings.Default.EvmeRelOrdersConnectionString)
    End Function

    Private Shared Function FillCalendar(adapter As SqlDataAdapter) As DataTable
        Dim table As New DataTable("Calendar")
        adapter.Fill(table)
        Return table
    End Function

    Private Shared Function Row(table As DataTable, keyweek As String) As DataRow
        Return table.Select("c_keyweek = '" & keyweek & "'").Single()
    End Function

    <Fact>
    Public Sub CalendarAdapterFillsSavesAndReadsBack()
        TestDatabase.Fresh()
        Using cn = ProgramConnection()
            Dim adapter = CalendarAdapterCopy.NewCalendarAdapter(cn)

            Dim table = FillCalendar(adapter)
            Assert.Equal(0, table.Rows.Count)
            Assert.Equal(GetType(String), table.Columns("c_keyweek").DataType)
            Assert.Equal(GetType(Decimal), table.Columns("c_amt01").DataType)
            Assert.Equal(GetType(Short), table.Columns("c_pweek01").DataType)
            Dim first = table.NewRow()
            first("c_keyweek") = "W1"
            first("c_day01") = "01"
            first("c_amt01") = 12.34D
            first("c_pweek01") = CShort(3)
            first("c_prd01") = "P1"
            table.Rows.Add(first)
            Assert.Equal(1, adapter.Update(table))

            ' read back; nchar comes back blank-padded as SQL Server sends it
            table = FillCalendar(adapter)
            Assert.Equal(1, table.Rows.Count)
            Dim saved = Row(table, "W1 ")
            Assert.Equal("01", CStr(saved("c_day01")))
            Assert.Equal(12.34D, CDec(saved("c_amt01")))
            Assert.Equal(CShort(3), CShort(saved("c_pweek01")))
            Assert.True(IsDBNull(saved("c_amt02")))

            ' change that row and add one, saved in one transaction as TableAdapterManager.UpdateAll does
            Dim stale = table.Copy()
            saved("c_amt01") = 99.95D
            saved("c_day02") = "02"
            Dim second = table.NewRow()
            second("c_keyweek") = "W2"
            second("c_amt08") = -0.5D
            second("c_spare4") = CShort(7)
            table.Rows.Add(second)
            cn.Open()
            Using tx = cn.BeginTransaction()
                adapter.InsertCommand.Transaction = tx
                adapter.UpdateCommand.Transaction = tx
                adapter.DeleteCommand.Transaction = tx
                Assert.Equal(2, adapter.Update(table))
                tx.Commit()
            End Using
            cn.Close()
            adapter = CalendarAdapterCopy.NewCalendarAdapter(cn)

            table = FillCalendar(adapter)
            Assert.Equal(2, table.Rows.Count)
            Assert.Equal(99.95D, CDec(Row(table, "W1 ")("c_amt01")))
            Assert.Equal("02", CStr(Row(table, "W1 ")("c_day02")))
            Assert.Equal(-0.5D, CDec(Row(table, "W2 ")("c_amt08")))
            Assert.Equal(CShort(7), CShort(Row(table, "W2 ")("c_spare4")))

            ' an update from the stale copy matches no row: the adapter sees 0 rows, not success
            Row(stale, "W1 ")("c_day03") = "03"
            Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(stale))

            ' strings compare as SQL Server's default collation: case and trailing blanks don't count
            Using cmd As New SqlCommand("SELECT COUNT(*) FROM dbo.Calendar WHERE c_keyweek = @k", cn)
                cmd.Parameters.AddWithValue("@k", "w2")
                cn.Open()
                Assert.Equal(1, CInt(cmd.ExecuteScalar()))
                cn.Close()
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
