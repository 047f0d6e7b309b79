' Test copy of the first commit's OrdersDataSetTableAdapters.CalendarTableAdapter commands
' (InitAdapter and InitCommandCollection of CalendarTableAdapter.Designer.vb, copied unchanged
' but for "Me._adapter" -> "adapter" and "Me.Connection" -> "cn"). The adapter class itself is not
' in the build yet (its OrdersDataSet pieces are still missing); once it is, the stand-in tests can
' use it directly and this file can go.
Friend Module CalendarAdapterCopy

    Friend Function NewCalendarAdapter(ByVal cn As Global.System.Data.SqlClient.SqlConnection) As Global.System.Data.SqlClient.SqlDataAdapter
        Dim adapter As Global.System.Data.SqlClient.SqlDataAdapter
        adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "Calendar"
        tableMapping.ColumnMappings.Add("c_keyweek", "c_keyweek")
        tableMapping.ColumnMappings.Add("c_day01", "c_day01")
        tableMapping.ColumnMappings.Add("c_day02", "c_day02")
        tableMapping.ColumnMappings.Add("c_day03", "c_day03")
        tableMapping.ColumnMappings.Add("c_day04", "c_day04")
        tableMapping.ColumnMappings.Add("c_day05", "c_day05")
        tableMapping.ColumnMappings.Add("c_day06", "c_day06")
        tableMapping.ColumnMappings.Add("c_day07", "c_day07")
        tableMapping.ColumnMappings.Add("c_day08", "c_day08")
        tableMapping.ColumnMappings.Add("c_amt01", "c_amt01")
        tableMapping.ColumnMappings.Add("c_amt02", "c_amt02")
        tableMapping.ColumnMappings.Add("c_amt03", "c_amt03")
        tableMapping.ColumnMappings.Add("c_amt04", "c_amt04")
        tableMapping.ColumnMappings.Add("c_amt05", "c_amt05")
        tableMapping.ColumnMappings.Add("c_amt06", "c_amt06")
        tableMapping.ColumnMappings.Add("c_amt07", "c_amt07")
        tableMapping.ColumnMappings.Add("c_amt08", "c_amt08")
        tableMapping.ColumnMappings.Add("c_pweek01", "c_pweek01")
        tableMapping.ColumnMappings.Add("c_pweek02", "c_pweek02")
        tableMapping.ColumnMappings.Add("c_pweek03", "c_pweek03")
        tableMapping.ColumnMappings.Add("c_pweek04", "c_pweek04")
        tableMapping.ColumnMappings.Add("c_pweek05", "c_pweek05")
        tableMapping.ColumnMappings.Add("c_pweek06", "c_pweek06")
        tableMapping.ColumnMappings.Add("c_pweek07", "c_pweek07")
        tableMapping.ColumnMappings.Add("c_pday01", "c_pday01")
        tableMapping.ColumnMappings.Add("c_pday02", "c_pday02")
        tableMapping.ColumnMappings.Add("c_pday03", "c_pday03")
        tableMapping.ColumnMappings.Add("c_pday04", "c_pday04")
        tableMapping.ColumnMappings.Add("c_pday05", "c_pday05")
        tableMapping.ColumnMappings.Add("c_pday06", "c_pday06")
        tableMapping.ColumnMappings.Add("c_pday07", "c_pday07")
        tableMapping.ColumnMappings.Add("c_spare1", "c_spare1")
        tableMapping.ColumnMappings.Add("c_spare2", "c_spare2")
        tableMapping.ColumnMappings.Add("c_spare3", "c_spare3")
        tableMapping.ColumnMappings.Add("c_spare4", "c_spare4")
        tableMapping.ColumnMappings.Add("c_prd01", "c_prd01")
        tableMapping.ColumnMappings.Add("c_prd02", "c_prd02")
        tableMapping.ColumnMappings.Add("c_prd03", "c_prd03")
        tableMapping.ColumnMappings.Add("c_prd04", "c_prd04")
        tableMapping.ColumnMappings.Add("c_prd05", "c_prd05")
        tableMapping.ColumnMappings.Add("c_prd06", "c_prd06")
        tableMapping.ColumnMappings.Add("c_prd07", "c_prd07")
        adapter.TableMappings.Add(tableMapping)
        adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        adapter.DeleteCommand.Connection = cn
        adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Calendar] WHERE (([c_keyweek] = @Original_c_keyweek) AND ((@Is"& _ 
            "Null_c_day01 = 1 AND [c_day01] IS NULL) OR ([c_day01] = @Original_c_day01)) AND"& _ 
            " ((@IsNull_c_day02 = 1 AND [c_day02] IS NULL) OR ([c_day02] = @Original_c_day02)"& _ 
            ") AND ((@IsNull_c_day03 = 1 AND [c_day03] IS NULL) OR ([c_day03] = @Original_c_d"& _ 
            "ay03)) AND ((@IsNull_c_day04 = 1 AND [c_day04] IS NULL) OR ([c_day04] = @Origina"& _ 
            "l_c_day04)) AND ((@IsNull_c_day05 = 1 AND [c_day05] IS NULL) OR ([c_day05] = @Or"& _ 
            "iginal_c_day05)) AND ((@IsNull_c_day06 = 1 AND [c_day06] IS NULL) OR ([c_day06] "& _ 
            "= @Original_c_day06)) AND ((@IsNull_c_day07 = 1 AND [c_day07] IS NULL) OR ([c_da"& _ 
            "y07] = @Original_c_day07)) AND ((@IsNull_c_day08 = 1 AND [c_day08] IS NULL) OR ("& _ 
            "[c_day08] = @Original_c_day08)) AND ((@IsNull_c_amt01 = 1 AND [c_amt01] IS NULL)"& _ 
            " OR ([c_amt01] = @Original_c_amt01)) AND ((@IsNull_c_amt02 = 1 AND [c_amt02] IS "& _ 
            "NULL) OR ([c_amt02] = @Original_c_amt02)) AND ((@IsNull_c_amt03 = 1 AND [c_amt03"& _ 
            "] IS NULL) OR ([c_amt03] = @Original_c_amt03)) AND ((@IsNull_c_amt04 = 1 AND [c_"& _ 
            "amt04] IS NULL) OR ([c_amt04] = @Original_c_amt04)) AND ((@IsNull_c_amt05 = 1 AN"& _ 
            "D [c_amt05] IS NULL) OR ([c_amt05] = @Original_c_amt05)) AND ((@IsNull_c_amt06 = "& _ 
            "1 AND [c_amt06] IS NULL) OR ([c_amt06] = @Original_c_amt06)) AND ((@IsNull_c_amt"& _ 
            "07 = 1 AND [c_amt07] IS NULL) OR ([c_amt07] = @Original_c_amt07)) AND ((@IsNull_"& _ 
            "c_amt08 = 1 AND [c_amt08] IS NULL) OR ([c_amt08] = @Original_c_amt08)) AND ((@IsN"& _ 
            "ull_c_pweek01 = 1 AND [c_pweek01] IS NULL) OR ([c_pweek01] = @Original_c_pweek01"& _ 
            ")) AND ((@IsNull_c_pweek02 = 1 AND [c_pweek02] IS NULL) OR ([c_pweek02] = @Origi"& _ 
            "nal_c_pweek02)) AND ((@IsNull_c_pweek03 = 1 AND [c_pweek03] IS NULL) OR ([c_pwee"& _ 
            "k03] = @Original_c_pweek03)) AND ((@IsNull_c_pweek04 = 1 AND [c_pweek04] IS NULL"& _ 
            ") OR ([c_pweek04] = @Original_c_pweek04)) AND ((@IsNull_c_pweek05 = 1 AND [c_pwe"& _ 
            "ek05] IS NULL) OR ([c_pweek05] = @Original_c_pweek05)) AND ((@IsNull_c_pweek06 = "& _ 
            "1 AND [c_pweek06] IS NULL) OR ([c_pweek06] = @Original_c_pweek06)) AND ((@IsNull"& _ 
            "_c_pweek07 = 1 AND [c_pweek07] IS NULL) OR ([c_pweek07] = @Original_c_pweek07)) "& _ 
            "AND ((@IsNull_c_pday01 = 1 AND [c_pday01] IS NULL) OR ([c_pday01] = @Original_c_"& _ 
            "pday01)) AND ((@IsNull_c_pday02 = 1 AND [c_pday02] IS NULL) OR ([c_pday02] = @Or"& _ 
            "iginal_c_pday02)) AND ((@IsNull_c_pday03 = 1 AND [c_pday03] IS NULL) OR ([c_pday"& _ 
            "03] = @Original_c_pday03)) AND ((@IsNull_c_pday04 = 1 AND [c_pday04] IS NULL) OR"& _ 
            " ([c_pday04] = @Original_c_pday04)) AND ((@IsNull_c_pday05 = 1 AND [c_pday05] IS "& _ 
            "NULL) OR ([c_pday05] = @Original_c_pday05)) AND ((@IsNull_c_pday06 = 1 AND [c_pd"& _ 
            "ay06] IS NULL) OR ([c_pday06] = @Original_c_pday06)) AND ((@IsNull_c_pday07 = 1 "& _ 
            "AND [c_pday07] IS NULL) OR ([c_pday07] = @Original_c_pday07)) AND ((@IsNull_c_sp"& _ 
            "are1 = 1 AND [c_spare1] IS NULL) OR ([c_spare1] = @Original_c_spare1)) AND ((@Is"& _ 
            "Null_c_spare2 = 1 AND [c_spare2] IS NULL) OR ([c_spare2] = @Original_c_spare2)) A"& _ 
            "ND ((@IsNull_c_spare3 = 1 AND [c_spare3] IS NULL) OR ([c_spare3] = @Original_c_s"& _ 
            "pare3)) AND ((@IsNull_c_spare4 = 1 AND [c_spare4] IS NULL) OR ([c_spare4] = @Orig"& _ 
            "inal_c_spare4)) AND ((@IsNull_c_prd01 = 1 AND [c_prd01] IS NULL) OR ([c_prd01] ="& _ 
            " @Original_c_prd01)) AND ((@IsNull_c_prd02 = 1 AND [c_prd02] IS NULL) OR ([c_prd"& _ 
            "02] = @Original_c_prd02)) AND ((@IsNull_c_prd03 = 1 AND [c_prd03] IS NULL) OR (["& _ 
            "c_prd03] = @Original_c_prd03)) AND ((@IsNull_c_prd04 = 1 AND [c_prd04] IS NULL) "& _ 
            "OR ([c_prd04] = @Original_c_prd04)) AND ((@IsNull_c_prd05 = 1 AND [c_prd05] IS N"& _ 
            "ULL) OR ([c_prd05] = @Original_c_prd05)) AND ((@IsNull_c_prd06 = 1 AND [c_prd06]"& _ 
            " IS NULL) OR ([c_prd06] = @Original_c_prd06)) AND ((@IsNull_c_prd07 = 1 AND [c_p"& _ 
            "rd07] IS NULL) OR ([c_prd07] = @Original_c_prd07)))"
        adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_keyweek", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_keyweek", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_day01", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day01", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_day01", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day01", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_day02", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day02", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_day02", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day02", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_day03", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day03", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_day03", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day03", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_day04", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day04", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_day04", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day04", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_day05", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day05", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_day05", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day05", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_day06", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day06", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_day06", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day06", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_day07", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day07", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_day07", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day07", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_day08", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day08", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_day08", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day08", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_amt01", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_amt01", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_amt01", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt01", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_amt02", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_amt02", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_amt02", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt02", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_amt03", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_amt03", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_amt03", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt03", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_amt04", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_amt04", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_amt04", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt04", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_amt05", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_amt05", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_amt05", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt05", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_amt06", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_amt06", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_amt06", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt06", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_amt07", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_amt07", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_amt07", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt07", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_amt08", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_amt08", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_amt08", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt08", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pweek01", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek01", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pweek01", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek01", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pweek02", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek02", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pweek02", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek02", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pweek03", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek03", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pweek03", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek03", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pweek04", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek04", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pweek04", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek04", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pweek05", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek05", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pweek05", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek05", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pweek06", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek06", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pweek06", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek06", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pweek07", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek07", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pweek07", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek07", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pday01", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday01", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pday01", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday01", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pday02", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday02", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pday02", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday02", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pday03", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday03", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pday03", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday03", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pday04", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday04", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pday04", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday04", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pday05", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday05", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pday05", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday05", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pday06", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday06", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pday06", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday06", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pday07", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday07", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pday07", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday07", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_spare1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_spare1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_spare1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_spare1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_spare2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_spare2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_spare2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_spare2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_spare3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_spare3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_spare3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_spare3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_spare4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_spare4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_spare4", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_spare4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_prd01", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd01", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_prd01", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd01", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_prd02", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd02", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_prd02", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd02", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_prd03", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd03", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_prd03", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd03", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_prd04", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd04", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_prd04", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd04", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_prd05", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd05", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_prd05", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd05", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_prd06", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd06", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_prd06", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd06", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_prd07", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd07", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_prd07", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd07", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        adapter.InsertCommand.Connection = cn
        adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Calendar] ([c_keyweek], [c_day01], [c_day02], [c_day03], [c_da"& _ 
            "y04], [c_day05], [c_day06], [c_day07], [c_day08], [c_amt01], [c_amt02], [c_amt03]"& _ 
            ", [c_amt04], [c_amt05], [c_amt06], [c_amt07], [c_amt08], [c_pweek01], [c_pweek02"& _ 
            "], [c_pweek03], [c_pweek04], [c_pweek05], [c_pweek06], [c_pweek07], [c_pday01], "& _ 
            "[c_pday02], [c_pday03], [c_pday04], [c_pday05], [c_pday06], [c_pday07], [c_spare"& _ 
            "1], [c_spare2], [c_spare3], [c_spare4], [c_prd01], [c_prd02], [c_prd03], [c_prd04"& _ 
            "], [c_prd05], [c_prd06], [c_prd07]) VALUES (@c_keyweek, @c_day01, @c_day02, @c_d"& _ 
            "ay03, @c_day04, @c_day05, @c_day06, @c_day07, @c_day08, @c_amt01, @c_amt02, @c_a"& _ 
            "mt03, @c_amt04, @c_amt05, @c_amt06, @c_amt07, @c_amt08, @c_pweek01, @c_pweek02, "& _ 
            "@c_pweek03, @c_pweek04, @c_pweek05, @c_pweek06, @c_pweek07, @c_pday01, @c_pday02"& _ 
            ", @c_pday03, @c_pday04, @c_pday05, @c_pday06, @c_pday07, @c_spare1, @c_spare2, @c"& _ 
            "_spare3, @c_spare4, @c_prd01, @c_prd02, @c_prd03, @c_prd04, @c_prd05, @c_prd06, @"& _ 
            "c_prd07);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT c_keyweek, c_day01, c_day02, c_day0"& _ 
            "3, c_day04, c_day05, c_day06, c_day07, c_day08, c_amt01, c_amt02, c_amt03, c_amt"& _ 
            "04, c_amt05, c_amt06, c_amt07, c_amt08, c_pweek01, c_pweek02, c_pweek03, c_pweek0"& _ 
            "4, c_pweek05, c_pweek06, c_pweek07, c_pday01, c_pday02, c_pday03, c_pday04, c_pd"& _ 
            "ay05, c_pday06, c_pday07, c_spare1, c_spare2, c_spare3, c_spare4, c_prd01, c_prd"& _ 
            "02, c_prd03, c_prd04, c_prd05, c_prd06, c_prd07 FROM Calendar WHERE (c_keyweek ="& _ 
            " @c_keyweek)"
        adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_keyweek", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_keyweek", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_day01", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day01", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_day02", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day02", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_day03", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day03", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_day04", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day04", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_day05", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day05", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_day06", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day06", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_day07", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day07", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_day08", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day08", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_amt01", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt01", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_amt02", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt02", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_amt03", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt03", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_amt04", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt04", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_amt05", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt05", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_amt06", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt06", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_amt07", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt07", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_amt08", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt08", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pweek01", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek01", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pweek02", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek02", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pweek03", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek03", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pweek04", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek04", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pweek05", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek05", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pweek06", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek06", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pweek07", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek07", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pday01", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday01", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pday02", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday02", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pday03", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday03", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pday04", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday04", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pday05", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday05", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pday06", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday06", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pday07", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday07", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_spare1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_spare1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_spare2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_spare2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_spare3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_spare3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_spare4", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_spare4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_prd01", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd01", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_prd02", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd02", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_prd03", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd03", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_prd04", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd04", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_prd05", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd05", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_prd06", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd06", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_prd07", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd07", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        adapter.UpdateCommand.Connection = cn
        adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Calendar] SET [c_keyweek] = @c_keyweek, [c_day01] = @c_day01, [c_da"& _ 
            "y02] = @c_day02, [c_day03] = @c_day03, [c_day04] = @c_day04, [c_day05] = @c_day0"& _ 
            "5, [c_day06] = @c_day06, [c_day07] = @c_day07, [c_day08] = @c_day08, [c_amt01] ="& _ 
            " @c_amt01, [c_amt02] = @c_amt02, [c_amt03] = @c_amt03, [c_amt04] = @c_amt04, [c_"& _ 
            "amt05] = @c_amt05, [c_amt06] = @c_amt06, [c_amt07] = @c_amt07, [c_amt08] = @c_amt"& _ 
            "08, [c_pweek01] = @c_pweek01, [c_pweek02] = @c_pweek02, [c_pweek03] = @c_pweek03"& _ 
            ", [c_pweek04] = @c_pweek04, [c_pweek05] = @c_pweek05, [c_pweek06] = @c_pweek06, "& _ 
            "[c_pweek07] = @c_pweek07, [c_pday01] = @c_pday01, [c_pday02] = @c_pday02, [c_pda"& _ 
            "y03] = @c_pday03, [c_pday04] = @c_pday04, [c_pday05] = @c_pday05, [c_pday06] = @"& _ 
            "c_pday06, [c_pday07] = @c_pday07, [c_spare1] = @c_spare1, [c_spare2] = @c_spare2,"& _ 
            " [c_spare3] = @c_spare3, [c_spare4] = @c_spare4, [c_prd01] = @c_prd01, [c_prd02]"& _ 
            " = @c_prd02, [c_prd03] = @c_prd03, [c_prd04] = @c_prd04, [c_prd05] = @c_prd05, [c"& _ 
            "_prd06] = @c_prd06, [c_prd07] = @c_prd07 WHERE (([c_keyweek] = @Original_c_keywe"& _ 
            "ek) AND ((@IsNull_c_day01 = 1 AND [c_day01] IS NULL) OR ([c_day01] = @Original_c"& _ 
            "_day01)) AND ((@IsNull_c_day02 = 1 AND [c_day02] IS NULL) OR ([c_day02] = @Origin"& _ 
            "al_c_day02)) AND ((@IsNull_c_day03 = 1 AND [c_day03] IS NULL) OR ([c_day03] = @Or"& _ 
            "iginal_c_day03)) AND ((@IsNull_c_day04 = 1 AND [c_day04] IS NULL) OR ([c_day04] "& _ 
            "= @Original_c_day04)) AND ((@IsNull_c_day05 = 1 AND [c_day05] IS NULL) OR ([c_da"& _ 
            "y05] = @Original_c_day05)) AND ((@IsNull_c_day06 = 1 AND [c_day06] IS NULL) OR ("& _ 
            "[c_day06] = @Original_c_day06)) AND ((@IsNull_c_day07 = 1 AND [c_day07] IS NULL)"& _ 
            " OR ([c_day07] = @Original_c_day07)) AND ((@IsNull_c_day08 = 1 AND [c_day08] IS "& _ 
            "NULL) OR ([c_day08] = @Original_c_day08)) AND ((@IsNull_c_amt01 = 1 AND [c_amt01"& _ 
            "] IS NULL) OR ([c_amt01] = @Original_c_amt01)) AND ((@IsNull_c_amt02 = 1 AND [c_"& _ 
            "amt02] IS NULL) OR ([c_amt02] = @Original_c_amt02)) AND ((@IsNull_c_amt03 = 1 AN"& _ 
            "D [c_amt03] IS NULL) OR ([c_amt03] = @Original_c_amt03)) AND ((@IsNull_c_amt04 = "& _ 
            "1 AND [c_amt04] IS NULL) OR ([c_amt04] = @Original_c_amt04)) AND ((@IsNull_c_amt"& _ 
            "05 = 1 AND [c_amt05] IS NULL) OR ([c_amt05] = @Original_c_amt05)) AND ((@IsNull_"& _ 
            "c_amt06 = 1 AND [c_amt06] IS NULL) OR ([c_amt06] = @Original_c_amt06)) AND ((@IsN"& _ 
            "ull_c_amt07 = 1 AND [c_amt07] IS NULL) OR ([c_amt07] = @Original_c_amt07)) AND (("& _ 
            "@IsNull_c_amt08 = 1 AND [c_amt08] IS NULL) OR ([c_amt08] = @Original_c_amt08)) A"& _ 
            "ND ((@IsNull_c_pweek01 = 1 AND [c_pweek01] IS NULL) OR ([c_pweek01] = @Original_"& _ 
            "c_pweek01)) AND ((@IsNull_c_pweek02 = 1 AND [c_pweek02] IS NULL) OR ([c_pweek02]"& _ 
            " = @Original_c_pweek02)) AND ((@IsNull_c_pweek03 = 1 AND [c_pweek03] IS NULL) OR"& _ 
            " ([c_pweek03] = @Original_c_pweek03)) AND ((@IsNull_c_pweek04 = 1 AND [c_pweek04"& _ 
            "] IS NULL) OR ([c_pweek04] = @Original_c_pweek04)) AND ((@IsNull_c_pweek05 = 1 A"& _ 
            "ND [c_pweek05] IS NULL) OR ([c_pweek05] = @Original_c_pweek05)) AND ((@IsNull_c_"& _ 
            "pweek06 = 1 AND [c_pweek06] IS NULL) OR ([c_pweek06] = @Original_c_pweek06)) AND "& _ 
            "((@IsNull_c_pweek07 = 1 AND [c_pweek07] IS NULL) OR ([c_pweek07] = @Original_c_p"& _ 
            "week07)) AND ((@IsNull_c_pday01 = 1 AND [c_pday01] IS NULL) OR ([c_pday01] = @Or"& _ 
            "iginal_c_pday01)) AND ((@IsNull_c_pday02 = 1 AND [c_pday02] IS NULL) OR ([c_pday"& _ 
            "02] = @Original_c_pday02)) AND ((@IsNull_c_pday03 = 1 AND [c_pday03] IS NULL) OR"& _ 
            " ([c_pday03] = @Original_c_pday03)) AND ((@IsNull_c_pday04 = 1 AND [c_pday04] IS"& _ 
            " NULL) OR ([c_pday04] = @Original_c_pday04)) AND ((@IsNull_c_pday05 = 1 AND [c_p"& _ 
            "day05] IS NULL) OR ([c_pday05] = @Original_c_pday05)) AND ((@IsNull_c_pday06 = 1 "& _ 
            "AND [c_pday06] IS NULL) OR ([c_pday06] = @Original_c_pday06)) AND ((@IsNull_c_pda"& _ 
            "y07 = 1 AND [c_pday07] IS NULL) OR ([c_pday07] = @Original_c_pday07)) AND ((@IsN"& _ 
            "ull_c_spare1 = 1 AND [c_spare1] IS NULL) OR ([c_spare1] = @Original_c_spare1)) AN"& _ 
            "D ((@IsNull_c_spare2 = 1 AND [c_spare2] IS NULL) OR ([c_spare2] = @Original_c_sp"& _ 
            "are2)) AND ((@IsNull_c_spare3 = 1 AND [c_spare3] IS NULL) OR ([c_spare3] = @Origi"& _ 
            "nal_c_spare3)) AND ((@IsNull_c_spare4 = 1 AND [c_spare4] IS NULL) OR ([c_spare4] "& _ 
            "= @Original_c_spare4)) AND ((@IsNull_c_prd01 = 1 AND [c_prd01] IS NULL) OR ([c_p"& _ 
            "rd01] = @Original_c_prd01)) AND ((@IsNull_c_prd02 = 1 AND [c_prd02] IS NULL) OR ("& _ 
            "[c_prd02] = @Original_c_prd02)) AND ((@IsNull_c_prd03 = 1 AND [c_prd03] IS NULL) "& _ 
            "OR ([c_prd03] = @Original_c_prd03)) AND ((@IsNull_c_prd04 = 1 AND [c_prd04] IS N"& _ 
            "ULL) OR ([c_prd04] = @Original_c_prd04)) AND ((@IsNull_c_prd05 = 1 AND [c_prd05]"& _ 
            " IS NULL) OR ([c_prd05] = @Original_c_prd05)) AND ((@IsNull_c_prd06 = 1 AND [c_pr"& _ 
            "d06] IS NULL) OR ([c_prd06] = @Original_c_prd06)) AND ((@IsNull_c_prd07 = 1 AND ["& _ 
            "c_prd07] IS NULL) OR ([c_prd07] = @Original_c_prd07)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT"& _ 
            " c_keyweek, c_day01, c_day02, c_day03, c_day04, c_day05, c_day06, c_day07, c_day0"& _ 
            "8, c_amt01, c_amt02, c_amt03, c_amt04, c_amt05, c_amt06, c_amt07, c_amt08, c_pwee"& _ 
            "k01, c_pweek02, c_pweek03, c_pweek04, c_pweek05, c_pweek06, c_pweek07, c_pday01,"& _ 
            " c_pday02, c_pday03, c_pday04, c_pday05, c_pday06, c_pday07, c_spare1, c_spare2, "& _ 
            "c_spare3, c_spare4, c_prd01, c_prd02, c_prd03, c_prd04, c_prd05, c_prd06, c_prd07"& _ 
            " FROM Calendar WHERE (c_keyweek = @c_keyweek)"
        adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_keyweek", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_keyweek", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_day01", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day01", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_day02", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day02", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_day03", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day03", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_day04", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day04", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_day05", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day05", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_day06", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day06", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_day07", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day07", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_day08", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day08", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_amt01", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt01", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_amt02", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt02", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_amt03", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt03", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_amt04", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt04", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_amt05", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt05", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_amt06", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt06", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_amt07", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt07", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_amt08", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt08", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pweek01", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek01", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pweek02", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek02", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pweek03", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek03", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pweek04", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek04", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pweek05", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek05", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pweek06", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek06", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pweek07", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek07", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pday01", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday01", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pday02", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday02", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pday03", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday03", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pday04", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday04", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pday05", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday05", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pday06", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday06", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_pday07", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday07", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_spare1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_spare1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_spare2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_spare2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_spare3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_spare3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_spare4", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_spare4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_prd01", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd01", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_prd02", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd02", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_prd03", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd03", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_prd04", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd04", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_prd05", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd05", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_prd06", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd06", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_prd07", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd07", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_keyweek", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_keyweek", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_day01", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day01", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_day01", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day01", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_day02", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day02", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_day02", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day02", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_day03", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day03", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_day03", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day03", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_day04", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day04", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_day04", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day04", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_day05", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day05", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_day05", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day05", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_day06", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day06", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_day06", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day06", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_day07", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day07", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_day07", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day07", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_day08", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day08", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_day08", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_day08", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_amt01", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_amt01", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_amt01", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt01", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_amt02", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_amt02", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_amt02", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt02", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_amt03", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_amt03", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_amt03", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt03", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_amt04", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_amt04", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_amt04", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt04", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_amt05", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_amt05", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_amt05", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt05", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_amt06", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_amt06", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_amt06", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt06", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_amt07", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_amt07", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_amt07", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt07", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_amt08", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_amt08", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_amt08", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_amt08", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pweek01", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek01", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pweek01", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek01", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pweek02", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek02", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pweek02", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek02", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pweek03", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek03", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pweek03", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek03", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pweek04", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek04", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pweek04", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek04", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pweek05", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek05", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pweek05", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek05", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pweek06", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek06", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pweek06", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek06", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pweek07", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek07", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pweek07", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pweek07", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pday01", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday01", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pday01", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday01", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pday02", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday02", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pday02", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday02", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pday03", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday03", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pday03", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday03", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pday04", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday04", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pday04", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday04", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pday05", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday05", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pday05", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday05", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pday06", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday06", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pday06", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday06", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_pday07", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday07", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_pday07", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_pday07", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_spare1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_spare1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_spare1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_spare1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_spare2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_spare2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_spare2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "c_spare2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_spare3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_spare3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_spare3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_spare3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_spare4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_spare4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_spare4", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_spare4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_prd01", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd01", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_prd01", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd01", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_prd02", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd02", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_prd02", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd02", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_prd03", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd03", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_prd03", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd03", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_prd04", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd04", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_prd04", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd04", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_prd05", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd05", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_prd05", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd05", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_prd06", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd06", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_prd06", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd06", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_c_prd07", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd07", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_prd07", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_prd07", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        adapter.SelectCommand = New Global.System.Data.SqlClient.SqlCommand()
        adapter.SelectCommand.Connection = cn
        adapter.SelectCommand.CommandText = "SELECT c_keyweek, c_day01, c_day02, c_day03, c_day04, c_day05, c_day06, c_day07,"& _ 
            " c_day08, c_amt01, c_amt02, c_amt03, c_amt04, c_amt05, c_amt06, c_amt07, c_amt08,"& _ 
            " c_pweek01, c_pweek02, c_pweek03, c_pweek04, c_pweek05, c_pweek06, c_pweek07, c_"& _ 
            "pday01, c_pday02, c_pday03, c_pday04, c_pday05, c_pday06, c_pday07, c_spare1, c_s"& _ 
            "pare2, c_spare3, c_spare4, c_prd01, c_prd02, c_prd03, c_prd04, c_prd05, c_prd06, "& _ 
            "c_prd07 FROM dbo.Calendar"
        adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
        Return adapter
    End Function

End Module
