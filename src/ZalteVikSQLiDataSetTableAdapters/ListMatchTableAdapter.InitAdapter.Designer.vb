Namespace ZalteVikSQLiDataSetTableAdapters
    Partial Public Class ListMatchTableAdapter
        Inherits Global.System.ComponentModel.Component

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "ListMatch"
            tableMapping.ColumnMappings.Add("idAut", "idAut")
            tableMapping.ColumnMappings.Add("stEvent_ID", "stEvent_ID")
            tableMapping.ColumnMappings.Add("stSport3", "stSport3")
            tableMapping.ColumnMappings.Add("stKodSta3", "stKodSta3")
            tableMapping.ColumnMappings.Add("stKodSou5", "stKodSou5")
            tableMapping.ColumnMappings.Add("stKodWom3", "stKodWom3")
            tableMapping.ColumnMappings.Add("stCSN", "stCSN")
            tableMapping.ColumnMappings.Add("shPrio", "shPrio")
            tableMapping.ColumnMappings.Add("stStates19", "stStates19")
            tableMapping.ColumnMappings.Add("stLeague50", "stLeague50")
            tableMapping.ColumnMappings.Add("stSpo3Sta3Sou5Wom3", "stSpo3Sta3Sou5Wom3")
            tableMapping.ColumnMappings.Add("daDateTimeMatchGMT", "daDateTimeMatchGMT")
            tableMapping.ColumnMappings.Add("daDateTimeMatchUser", "daDateTimeMatchUser")
            tableMapping.ColumnMappings.Add("stMatch50", "stMatch50")
            tableMapping.ColumnMappings.Add("reKoefReturn", "reKoefReturn")
            tableMapping.ColumnMappings.Add("stOrder50", "stOrder50")
            tableMapping.ColumnMappings.Add("stZkrDom5", "stZkrDom5")
            tableMapping.ColumnMappings.Add("stZkrHos5", "stZkrHos5")
            tableMapping.ColumnMappings.Add("inUrovSho", "inUrovSho")
            tableMapping.ColumnMappings.Add("stSour2", "stSour2")
            tableMapping.ColumnMappings.Add("boDownCyk", "boDownCyk")
            tableMapping.ColumnMappings.Add("stHosteSort20", "stHosteSort20")
            tableMapping.ColumnMappings.Add("boAmeInv", "boAmeInv")
            tableMapping.ColumnMappings.Add("loPocOddsBookOrExch", "loPocOddsBookOrExch")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [ListMatch] WHERE (([idAut] = @Original_idAut) AND ((@IsNull_stEvent_" & _
                "ID = 1 AND [stEvent_ID] IS NULL) OR ([stEvent_ID] = @Original_stEvent_ID)) AND (" & _
                "(@IsNull_stSport3 = 1 AND [stSport3] IS NULL) OR ([stSport3] = @Original_stSport" & _
                "3)) AND ((@IsNull_stKodSta3 = 1 AND [stKodSta3] IS NULL) OR ([stKodSta3] = @Orig" & _
                "inal_stKodSta3)) AND ((@IsNull_stKodSou5 = 1 AND [stKodSou5] IS NULL) OR ([stKod" & _
                "Sou5] = @Original_stKodSou5)) AND ((@IsNull_stKodWom3 = 1 AND [stKodWom3] IS NUL" & _
                "L) OR ([stKodWom3] = @Original_stKodWom3)) AND ((@IsNull_stCSN = 1 AND [stCSN] I" & _
                "S NULL) OR ([stCSN] = @Original_stCSN)) AND ((@IsNull_shPrio = 1 AND [shPrio] IS" & _
                " NULL) OR ([shPrio] = @Original_shPrio)) AND ((@IsNull_stStates19 = 1 AND [stSta" & _
                "tes19] IS NULL) OR ([stStates19] = @Original_stStates19)) AND ((@IsNull_stLeague" & _
                "50 = 1 AND [stLeague50] IS NULL) OR ([stLeague50] = @Original_stLeague50)) AND (" & _
                "(@IsNull_stSpo3Sta3Sou5Wom3 = 1 AND [stSpo3Sta3Sou5Wom3] IS NULL) OR ([stSpo3Sta" & _
                "3Sou5Wom3] = @Original_stSpo3Sta3Sou5Wom3)) AND ((@IsNull_daDateTimeMatchGMT = " & _
                "1 AND [daDateTimeMatchGMT] IS NULL) OR ([daDateTimeMatchGMT] = @Original_daDateT" & _
                "imeMatchGMT)) AND ((@IsNull_daDateTimeMatchUser = 1 AND [daDateTimeMatchUser] IS" & _
                " NULL) OR ([daDateTimeMatchUser] = @Original_daDateTimeMatchUser)) AND ((@IsNull" & _
                "_stMatch50 = 1 AND [stMatch50] IS NULL) OR ([stMatch50] = @Original_stMatch50)) " & _
                "AND ((@IsNull_reKoefReturn = 1 AND [reKoefReturn] IS NULL) OR ([reKoefReturn] = " & _
                "@Original_reKoefReturn)) AND ((@IsNull_stOrder50 = 1 AND [stOrder50] IS NULL) OR" & _
                " ([stOrder50] = @Original_stOrder50)) AND ((@IsNull_stZkrDom5 = 1 AND [stZkrDom5" & _
                "] IS NULL) OR ([stZkrDom5] = @Original_stZkrDom5)) AND ((@IsNull_stZkrHos5 = 1 A" & _
                "ND [stZkrHos5] IS NULL) OR ([stZkrHos5] = @Original_stZkrHos5)) AND ((@IsNull_in" & _
                "UrovSho = 1 AND [inUrovSho] IS NULL) OR ([inUrovSho] = @Original_inUrovSho)) AND" & _
                " ((@IsNull_stSour2 = 1 AND [stSour2] IS NULL) OR ([stSour2] = @Original_stSour2)" & _
                ") AND ((@IsNull_boDownCyk = 1 AND [boDownCyk] IS NULL) OR ([boDownCyk] = @Origin" & _
                "al_boDownCyk)) AND ((@IsNull_stHosteSort20 = 1 AND [stHosteSort20] IS NULL) OR (" & _
                "[stHosteSort20] = @Original_stHosteSort20)) AND ((@IsNull_boAmeInv = 1 AND [boAm" & _
                "eInv] IS NULL) OR ([boAmeInv] = @Original_boAmeInv)) AND ((@IsNull_loPocOddsBook" & _
                "OrExch = 1 AND [loPocOddsBookOrExch] IS NULL) OR ([loPocOddsBookOrExch] = @Origi" & _
                "nal_loPocOddsBookOrExch)))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SQLite.SQLiteParameter
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idAut"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "idAut"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stEvent_ID"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stEvent_ID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stEvent_ID"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stEvent_ID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stSport3"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stSport3"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSport3"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stSport3"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKodSta3"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stKodSta3"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKodSta3"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stKodSta3"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKodSou5"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stKodSou5"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKodSou5"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stKodSou5"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKodWom3"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stKodWom3"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKodWom3"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stKodWom3"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stCSN"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stCSN"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stCSN"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stCSN"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_shPrio"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "shPrio"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_shPrio"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "shPrio"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stStates19"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stStates19"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stStates19"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stStates19"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stLeague50"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stLeague50"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stLeague50"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stLeague50"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stSpo3Sta3Sou5Wom3"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stSpo3Sta3Sou5Wom3"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSpo3Sta3Sou5Wom3"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stSpo3Sta3Sou5Wom3"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_daDateTimeMatchGMT"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "daDateTimeMatchGMT"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_daDateTimeMatchGMT"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "daDateTimeMatchGMT"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_daDateTimeMatchUser"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "daDateTimeMatchUser"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_daDateTimeMatchUser"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "daDateTimeMatchUser"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stMatch50"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stMatch50"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stMatch50"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stMatch50"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_reKoefReturn"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "reKoefReturn"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_reKoefReturn"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "reKoefReturn"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stOrder50"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stOrder50"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stOrder50"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stOrder50"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stZkrDom5"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stZkrDom5"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stZkrDom5"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stZkrDom5"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stZkrHos5"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stZkrHos5"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stZkrHos5"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stZkrHos5"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_inUrovSho"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "inUrovSho"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_inUrovSho"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "inUrovSho"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stSour2"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stSour2"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSour2"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stSour2"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_boDownCyk"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "boDownCyk"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_boDownCyk"
            param.DbType = System.Data.DbType.Boolean
            param.DbType = System.Data.DbType.Boolean
            param.SourceColumn = "boDownCyk"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stHosteSort20"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stHosteSort20"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stHosteSort20"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stHosteSort20"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_boAmeInv"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "boAmeInv"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_boAmeInv"
            param.DbType = System.Data.DbType.Boolean
            param.DbType = System.Data.DbType.Boolean
            param.SourceColumn = "boAmeInv"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_loPocOddsBookOrExch"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "loPocOddsBookOrExch"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_loPocOddsBookOrExch"
            param.DbType = System.Data.DbType.Decimal
            param.DbType = System.Data.DbType.Decimal
            param.SourceColumn = "loPocOddsBookOrExch"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [ListMatch] ([stEvent_ID], [stSport3], [stKodSta3], [stKodSou5], [stK" & _
                "odWom3], [stCSN], [shPrio], [stStates19], [stLeague50], [stSpo3Sta3Sou5Wom3], [d" & _
                "aDateTimeMatchGMT], [daDateTimeMatchUser], [stMatch50], [reKoefReturn], [stOrder" & _
                "50], [stZkrDom5], [stZkrHos5], [inUrovSho], [stSour2], [boDownCyk], [stHosteSort" & _
                "20], [boAmeInv], [loPocOddsBookOrExch]) VALUES (@stEvent_ID, @stSport3, @stKodSt" & _
                "a3, @stKodSou5, @stKodWom3, @stCSN, @shPrio, @stStates19, @stLeague50, @stSpo3St" & _
                "a3Sou5Wom3, @daDateTimeMatchGMT, @daDateTimeMatchUser, @stMatch50, @reKoefReturn" & _
                ", @stOrder50, @stZkrDom5, @stZkrHos5, @inUrovSho, @stSour2, @boDownCyk, @stHoste" & _
                "Sort20, @boAmeInv, @loPocOddsBookOrExch)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_ID"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stEvent_ID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSport3"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stSport3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKodSta3"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stKodSta3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKodSou5"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stKodSou5"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKodWom3"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stKodWom3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stCSN"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stCSN"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shPrio"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "shPrio"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stStates19"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stLeague50"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stLeague50"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSpo3Sta3Sou5Wom3"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stSpo3Sta3Sou5Wom3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchGMT"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "daDateTimeMatchGMT"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUser"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "daDateTimeMatchUser"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stMatch50"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stMatch50"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@reKoefReturn"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "reKoefReturn"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stOrder50"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stOrder50"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stZkrDom5"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stZkrDom5"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stZkrHos5"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stZkrHos5"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inUrovSho"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "inUrovSho"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSour2"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stSour2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@boDownCyk"
            param.DbType = System.Data.DbType.Boolean
            param.DbType = System.Data.DbType.Boolean
            param.SourceColumn = "boDownCyk"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stHosteSort20"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stHosteSort20"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@boAmeInv"
            param.DbType = System.Data.DbType.Boolean
            param.DbType = System.Data.DbType.Boolean
            param.SourceColumn = "boAmeInv"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@loPocOddsBookOrExch"
            param.DbType = System.Data.DbType.Decimal
            param.DbType = System.Data.DbType.Decimal
            param.SourceColumn = "loPocOddsBookOrExch"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [ListMatch] SET [stEvent_ID] = @stEvent_ID, [stSport3] = @stSport3, [stKod" & _
                "Sta3] = @stKodSta3, [stKodSou5] = @stKodSou5, [stKodWom3] = @stKodWom3, [stCSN] " & _
                "= @stCSN, [shPrio] = @shPrio, [stStates19] = @stStates19, [stLeague50] = @stLeag" & _
                "ue50, [stSpo3Sta3Sou5Wom3] = @stSpo3Sta3Sou5Wom3, [daDateTimeMatchGMT] = @daDate" & _
                "TimeMatchGMT, [daDateTimeMatchUser] = @daDateTimeMatchUser, [stMatch50] = @stMat" & _
                "ch50, [reKoefReturn] = @reKoefReturn, [stOrder50] = @stOrder50, [stZkrDom5] = @st" & _
                "ZkrDom5, [stZkrHos5] = @stZkrHos5, [inUrovSho] = @inUrovSho, [stSour2] = @stSour" & _
                "2, [boDownCyk] = @boDownCyk, [stHosteSort20] = @stHosteSort20, [boAmeInv] = @bo" & _
                "AmeInv, [loPocOddsBookOrExch] = @loPocOddsBookOrExch WHERE (([idAut] = @Original" & _
                "_idAut) AND ((@IsNull_stEvent_ID = 1 AND [stEvent_ID] IS NULL) OR ([stEvent_ID] " & _
                "= @Original_stEvent_ID)) AND ((@IsNull_stSport3 = 1 AND [stSport3] IS NULL) OR (" & _
                "[stSport3] = @Original_stSport3)) AND ((@IsNull_stKodSta3 = 1 AND [stKodSta3] IS " & _
                "NULL) OR ([stKodSta3] = @Original_stKodSta3)) AND ((@IsNull_stKodSou5 = 1 AND [s" & _
                "tKodSou5] IS NULL) OR ([stKodSou5] = @Original_stKodSou5)) AND ((@IsNull_stKodWo" & _
                "m3 = 1 AND [stKodWom3] IS NULL) OR ([stKodWom3] = @Original_stKodWom3)) AND ((@I" & _
                "sNull_stCSN = 1 AND [stCSN] IS NULL) OR ([stCSN] = @Original_stCSN)) AND ((@IsNu" & _
                "ll_shPrio = 1 AND [shPrio] IS NULL) OR ([shPrio] = @Original_shPrio)) AND ((@IsN" & _
                "ull_stStates19 = 1 AND [stStates19] IS NULL) OR ([stStates19] = @Original_stStat" & _
                "es19)) AND ((@IsNull_stLeague50 = 1 AND [stLeague50] IS NULL) OR ([stLeague50] =" & _
                " @Original_stLeague50)) AND ((@IsNull_stSpo3Sta3Sou5Wom3 = 1 AND [stSpo3Sta3Sou" & _
                "5Wom3] IS NULL) OR ([stSpo3Sta3Sou5Wom3] = @Original_stSpo3Sta3Sou5Wom3)) AND (" & _
                "(@IsNull_daDateTimeMatchGMT = 1 AND [daDateTimeMatchGMT] IS NULL) OR ([daDateTim" & _
                "eMatchGMT] = @Original_daDateTimeMatchGMT)) AND ((@IsNull_daDateTimeMatchUser = " & _
                "1 AND [daDateTimeMatchUser] IS NULL) OR ([daDateTimeMatchUser] = @Original_daDat" & _
                "eTimeMatchUser)) AND ((@IsNull_stMatch50 = 1 AND [stMatch50] IS NULL) OR ([stMat" & _
                "ch50] = @Original_stMatch50)) AND ((@IsNull_reKoefReturn = 1 AND [reKoefReturn] " & _
                "IS NULL) OR ([reKoefReturn] = @Original_reKoefReturn)) AND ((@IsNull_stOrder50 =" & _
                " 1 AND [stOrder50] IS NULL) OR ([stOrder50] = @Original_stOrder50)) AND ((@IsNull" & _
                "_stZkrDom5 = 1 AND [stZkrDom5] IS NULL) OR ([stZkrDom5] = @Original_stZkrDom5)) " & _
                "AND ((@IsNull_stZkrHos5 = 1 AND [stZkrHos5] IS NULL) OR ([stZkrHos5] = @Original" & _
                "_stZkrHos5)) AND ((@IsNull_inUrovSho = 1 AND [inUrovSho] IS NULL) OR ([inUrovSho" & _
                "] = @Original_inUrovSho)) AND ((@IsNull_stSour2 = 1 AND [stSour2] IS NULL) OR ([" & _
                "stSour2] = @Original_stSour2)) AND ((@IsNull_boDownCyk = 1 AND [boDownCyk] IS NU" & _
                "LL) OR ([boDownCyk] = @Original_boDownCyk)) AND ((@IsNull_stHosteSort20 = 1 AND " & _
                "[stHosteSort20] IS NULL) OR ([stHosteSort20] = @Original_stHosteSort20)) AND ((@" & _
                "IsNull_boAmeInv = 1 AND [boAmeInv] IS NULL) OR ([boAmeInv] = @Original_boAmeInv)" & _
                ") AND ((@IsNull_loPocOddsBookOrExch = 1 AND [loPocOddsBookOrExch] IS NULL) OR (" & _
                "[loPocOddsBookOrExch] = @Original_loPocOddsBookOrExch)))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_ID"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stEvent_ID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSport3"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stSport3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKodSta3"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stKodSta3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKodSou5"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stKodSou5"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKodWom3"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stKodWom3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stCSN"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stCSN"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shPrio"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "shPrio"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stStates19"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stLeague50"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stLeague50"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSpo3Sta3Sou5Wom3"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stSpo3Sta3Sou5Wom3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchGMT"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "daDateTimeMatchGMT"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUser"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "daDateTimeMatchUser"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stMatch50"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stMatch50"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@reKoefReturn"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "reKoefReturn"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stOrder50"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stOrder50"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stZkrDom5"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stZkrDom5"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stZkrHos5"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stZkrHos5"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inUrovSho"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "inUrovSho"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSour2"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stSour2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@boDownCyk"
            param.DbType = System.Data.DbType.Boolean
            param.DbType = System.Data.DbType.Boolean
            param.SourceColumn = "boDownCyk"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stHosteSort20"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stHosteSort20"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@boAmeInv"
            param.DbType = System.Data.DbType.Boolean
            param.DbType = System.Data.DbType.Boolean
            param.SourceColumn = "boAmeInv"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@loPocOddsBookOrExch"
            param.DbType = System.Data.DbType.Decimal
            param.DbType = System.Data.DbType.Decimal
            param.SourceColumn = "loPocOddsBookOrExch"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idAut"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "idAut"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stEvent_ID"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stEvent_ID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stEvent_ID"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stEvent_ID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stSport3"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stSport3"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSport3"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stSport3"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKodSta3"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stKodSta3"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKodSta3"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stKodSta3"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKodSou5"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stKodSou5"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKodSou5"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stKodSou5"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stKodWom3"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stKodWom3"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stKodWom3"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stKodWom3"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stCSN"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stCSN"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stCSN"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stCSN"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_shPrio"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "shPrio"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_shPrio"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "shPrio"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stStates19"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stStates19"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stStates19"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stStates19"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stLeague50"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stLeague50"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stLeague50"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stLeague50"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stSpo3Sta3Sou5Wom3"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stSpo3Sta3Sou5Wom3"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSpo3Sta3Sou5Wom3"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stSpo3Sta3Sou5Wom3"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_daDateTimeMatchGMT"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "daDateTimeMatchGMT"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_daDateTimeMatchGMT"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "daDateTimeMatchGMT"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_daDateTimeMatchUser"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "daDateTimeMatchUser"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_daDateTimeMatchUser"
            param.DbType = System.Data.DbType.DateTime
            param.DbType = System.Data.DbType.DateTime
            param.SourceColumn = "daDateTimeMatchUser"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stMatch50"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stMatch50"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stMatch50"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stMatch50"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_reKoefReturn"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "reKoefReturn"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_reKoefReturn"
            param.DbType = System.Data.DbType.Single
            param.DbType = System.Data.DbType.Single
            param.SourceColumn = "reKoefReturn"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stOrder50"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stOrder50"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stOrder50"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stOrder50"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stZkrDom5"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stZkrDom5"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stZkrDom5"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stZkrDom5"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stZkrHos5"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stZkrHos5"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stZkrHos5"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stZkrHos5"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_inUrovSho"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "inUrovSho"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_inUrovSho"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "inUrovSho"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stSour2"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stSour2"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSour2"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stSour2"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_boDownCyk"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "boDownCyk"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_boDownCyk"
            param.DbType = System.Data.DbType.Boolean
            param.DbType = System.Data.DbType.Boolean
            param.SourceColumn = "boDownCyk"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stHosteSort20"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "stHosteSort20"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stHosteSort20"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "stHosteSort20"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_boAmeInv"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "boAmeInv"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_boAmeInv"
            param.DbType = System.Data.DbType.Boolean
            param.DbType = System.Data.DbType.Boolean
            param.SourceColumn = "boAmeInv"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_loPocOddsBookOrExch"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "loPocOddsBookOrExch"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_loPocOddsBookOrExch"
            param.DbType = System.Data.DbType.Decimal
            param.DbType = System.Data.DbType.Decimal
            param.SourceColumn = "loPocOddsBookOrExch"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub

    End Class

End Namespace
