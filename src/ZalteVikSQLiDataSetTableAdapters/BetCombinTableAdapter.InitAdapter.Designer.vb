Option Strict Off
Option Explicit On

Namespace ZalteVikSQLiDataSetTableAdapters
    
    Partial Public Class BetCombinTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "BetCombin"
            tableMapping.ColumnMappings.Add("idAut", "idAut")
            tableMapping.ColumnMappings.Add("idAut_ListMatch", "idAut_ListMatch")
            tableMapping.ColumnMappings.Add("daMatchStart", "daMatchStart")
            tableMapping.ColumnMappings.Add("stMatchDescr", "stMatchDescr")
            tableMapping.ColumnMappings.Add("stMatchDescr3", "stMatchDescr3")
            tableMapping.ColumnMappings.Add("reKoefSum", "reKoefSum")
            tableMapping.ColumnMappings.Add("reVkladCelk", "reVkladCelk")
            tableMapping.ColumnMappings.Add("reKoefMax", "reKoefMax")
            tableMapping.ColumnMappings.Add("reKoefMin", "reKoefMin")
            tableMapping.ColumnMappings.Add("stSaKa5A", "stSaKa5A")
            tableMapping.ColumnMappings.Add("inTypKurNumZaklA", "inTypKurNumZaklA")
            tableMapping.ColumnMappings.Add("inTypKurNumAktA", "inTypKurNumAktA")
            tableMapping.ColumnMappings.Add("stBacLay3AktA", "stBacLay3AktA")
            tableMapping.ColumnMappings.Add("reOddTickA", "reOddTickA")
            tableMapping.ColumnMappings.Add("dbAmountCurTickA", "dbAmountCurTickA")
            tableMapping.ColumnMappings.Add("byCheckUpDoA", "byCheckUpDoA")
            tableMapping.ColumnMappings.Add("stCodeCurTickA", "stCodeCurTickA")
            tableMapping.ColumnMappings.Add("dbVsazVTOA", "dbVsazVTOA")
            tableMapping.ColumnMappings.Add("dbPrAfVTOA", "dbPrAfVTOA")
            tableMapping.ColumnMappings.Add("stVyhT_VTOA", "stVyhT_VTOA")
            tableMapping.ColumnMappings.Add("stVyhO_VTOA", "stVyhO_VTOA")
            tableMapping.ColumnMappings.Add("stCodeCurVTOA", "stCodeCurVTOA")
            tableMapping.ColumnMappings.Add("stSaKa5B", "stSaKa5B")
            tableMapping.ColumnMappings.Add("inTypKurNumZaklB", "inTypKurNumZaklB")
            tableMapping.ColumnMappings.Add("inTypKurNumAktB", "inTypKurNumAktB")
            tableMapping.ColumnMappings.Add("stBacLay3AktB", "stBacLay3AktB")
            tableMapping.ColumnMappings.Add("reOddTickB", "reOddTickB")
            tableMapping.ColumnMappings.Add("dbAmountCurTickB", "dbAmountCurTickB")
            tableMapping.ColumnMappings.Add("byCheckUpDoB", "byCheckUpDoB")
            tableMapping.ColumnMappings.Add("stCodeCurTickB", "stCodeCurTickB")
            tableMapping.ColumnMappings.Add("dbVsazVTOB", "dbVsazVTOB")
            tableMapping.ColumnMappings.Add("dbPrAfVTOB", "dbPrAfVTOB")
            tableMapping.ColumnMappings.Add("stVyhT_VTOB", "stVyhT_VTOB")
            tableMapping.ColumnMappings.Add("stVyhO_VTOB", "stVyhO_VTOB")
            tableMapping.ColumnMappings.Add("stCodeCurVTOB", "stCodeCurVTOB")
            tableMapping.ColumnMappings.Add("stSaKa5C", "stSaKa5C")
            tableMapping.ColumnMappings.Add("inTypKurNumZaklC", "inTypKurNumZaklC")
            tableMapping.ColumnMappings.Add("inTypKurNumAktC", "inTypKurNumAktC")
            tableMapping.ColumnMappings.Add("stBacLay3AktC", "stBacLay3AktC")
            tableMapping.ColumnMappings.Add("reOddTickC", "reOddTickC")
            tableMapping.ColumnMappings.Add("dbAmountCurTickC", "dbAmountCurTickC")
            tableMapping.ColumnMappings.Add("byCheckUpDoC", "byCheckUpDoC")
            tableMapping.ColumnMappings.Add("stCodeCurTickC", "stCodeCurTickC")
            tableMapping.ColumnMappings.Add("dbVsazVTOC", "dbVsazVTOC")
            tableMapping.ColumnMappings.Add("dbPrAfVTOC", "dbPrAfVTOC")
            tableMapping.ColumnMappings.Add("stVyhT_VTOC", "stVyhT_VTOC")
            tableMapping.ColumnMappings.Add("stVyhO_VTOC", "stVyhO_VTOC")
            tableMapping.ColumnMappings.Add("stCodeCurVTOC", "stCodeCurVTOC")
            tableMapping.ColumnMappings.Add("stSaKa5D", "stSaKa5D")
            tableMapping.ColumnMappings.Add("inTypKurNumZaklD", "inTypKurNumZaklD")
            tableMapping.ColumnMappings.Add("inTypKurNumAktD", "inTypKurNumAktD")
            tableMapping.ColumnMappings.Add("stBacLay3AktD", "stBacLay3AktD")
            tableMapping.ColumnMappings.Add("reOddTickD", "reOddTickD")
            tableMapping.ColumnMappings.Add("dbAmountCurTickD", "dbAmountCurTickD")
            tableMapping.ColumnMappings.Add("byCheckUpDoD", "byCheckUpDoD")
            tableMapping.ColumnMappings.Add("stCodeCurTickD", "stCodeCurTickD")
            tableMapping.ColumnMappings.Add("dbVsazVTOD", "dbVsazVTOD")
            tableMapping.ColumnMappings.Add("dbPrAfVTOD", "dbPrAfVTOD")
            tableMapping.ColumnMappings.Add("stVyhT_VTOD", "stVyhT_VTOD")
            tableMapping.ColumnMappings.Add("stVyhO_VTOD", "stVyhO_VTOD")
            tableMapping.ColumnMappings.Add("stCodeCurVTOD", "stCodeCurVTOD")
            tableMapping.ColumnMappings.Add("idAutMatch", "idAutMatch")
            tableMapping.ColumnMappings.Add("inTipVyhratJenVklad_03", "inTipVyhratJenVklad_03")
            tableMapping.ColumnMappings.Add("stLeague50", "stLeague50")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [BetCombin] WHERE (([idAut] = @Original_idAut) AND " & _
                "((@IsNull_idAut_ListMatch = 1 AND [idAut_ListMatch] IS NULL) OR ([idAut_ListMatch] = @Original_idAut_ListMatch)) AND " & _
                "((@IsNull_daMatchStart = 1 AND [daMatchStart] IS NULL) OR ([daMatchStart] = @Original_daMatchStart)) AND " & _
                "((@IsNull_stMatchDescr = 1 AND [stMatchDescr] IS NULL) OR ([stMatchDescr] = @Original_stMatchDescr)) AND " & _
                "((@IsNull_stMatchDescr3 = 1 AND [stMatchDescr3] IS NULL) OR ([stMatchDescr3] = @Original_stMatchDescr3)) AND " & _
                "((@IsNull_reKoefSum = 1 AND [reKoefSum] IS NULL) OR ([reKoefSum] = @Original_reKoefSum)) AND " & _
                "((@IsNull_reVkladCelk = 1 AND [reVkladCelk] IS NULL) OR ([reVkladCelk] = @Original_reVkladCelk)) AND " & _
                "((@IsNull_reKoefMax = 1 AND [reKoefMax] IS NULL) OR ([reKoefMax] = @Original_reKoefMax)) AND " & _
                "((@IsNull_reKoefMin = 1 AND [reKoefMin] IS NULL) OR ([reKoefMin] = @Original_reKoefMin)) AND " & _
                "((@IsNull_stSaKa5A = 1 AND [stSaKa5A] IS NULL) OR ([stSaKa5A] = @Original_stSaKa5A)) AND " & _
                "((@IsNull_inTypKurNumZaklA = 1 AND [inTypKurNumZaklA] IS NULL) OR ([inTypKurNumZaklA] = @Original_inTypKurNumZaklA)) AND " & _
                "((@IsNull_inTypKurNumAktA = 1 AND [inTypKurNumAktA] IS NULL) OR ([inTypKurNumAktA] = @Original_inTypKurNumAktA)) AND " & _
                "((@IsNull_stBacLay3AktA = 1 AND [stBacLay3AktA] IS NULL) OR ([stBacLay3AktA] = @Original_stBacLay3AktA)) AND " & _
                "((@IsNull_reOddTickA = 1 AND [reOddTickA] IS NULL) OR ([reOddTickA] = @Original_reOddTickA)) AND " & _
                "((@IsNull_dbAmountCurTickA = 1 AND [dbAmountCurTickA] IS NULL) OR ([dbAmountCurTickA] = @Original_dbAmountCurTickA)) AND " & _
                "((@IsNull_byCheckUpDoA = 1 AND [byCheckUpDoA] IS NULL) OR ([byCheckUpDoA] = @Original_byCheckUpDoA)) AND " & _
                "((@IsNull_stCodeCurTickA = 1 AND [stCodeCurTickA] IS NULL) OR ([stCodeCurTickA] = @Original_stCodeCurTickA)) AND " & _
                "((@IsNull_dbVsazVTOA = 1 AND [dbVsazVTOA] IS NULL) OR ([dbVsazVTOA] = @Original_dbVsazVTOA)) AND " & _
                "((@IsNull_dbPrAfVTOA = 1 AND [dbPrAfVTOA] IS NULL) OR ([dbPrAfVTOA] = @Original_dbPrAfVTOA)) AND " & _
                "((@IsNull_stVyhT_VTOA = 1 AND [stVyhT_VTOA] IS NULL) OR ([stVyhT_VTOA] = @Original_stVyhT_VTOA)) AND " & _
                "((@IsNull_stVyhO_VTOA = 1 AND [stVyhO_VTOA] IS NULL) OR ([stVyhO_VTOA] = @Original_stVyhO_VTOA)) AND " & _
                "((@IsNull_stCodeCurVTOA = 1 AND [stCodeCurVTOA] IS NULL) OR ([stCodeCurVTOA] = @Original_stCodeCurVTOA)) AND " & _
                "((@IsNull_stSaKa5B = 1 AND [stSaKa5B] IS NULL) OR ([stSaKa5B] = @Original_stSaKa5B)) AND " & _
                "((@IsNull_inTypKurNumZaklB = 1 AND [inTypKurNumZaklB] IS NULL) OR ([inTypKurNumZaklB] = @Original_inTypKurNumZaklB)) AND " & _
                "((@IsNull_inTypKurNumAktB = 1 AND [inTypKurNumAktB] IS NULL) OR ([inTypKurNumAktB] = @Original_inTypKurNumAktB)) AND " & _
                "((@IsNull_stBacLay3AktB = 1 AND [stBacLay3AktB] IS NULL) OR ([stBacLay3AktB] = @Original_stBacLay3AktB)) AND " & _
                "((@IsNull_reOddTickB = 1 AND [reOddTickB] IS NULL) OR ([reOddTickB] = @Original_reOddTickB)) AND " & _
                "((@IsNull_dbAmountCurTickB = 1 AND [dbAmountCurTickB] IS NULL) OR ([dbAmountCurTickB] = @Original_dbAmountCurTickB)) AND " & _
                "((@IsNull_byCheckUpDoB = 1 AND [byCheckUpDoB] IS NULL) OR ([byCheckUpDoB] = @Original_byCheckUpDoB)) AND " & _
                "((@IsNull_stCodeCurTickB = 1 AND [stCodeCurTickB] IS NULL) OR ([stCodeCurTickB] = @Original_stCodeCurTickB)) AND " & _
                "((@IsNull_dbVsazVTOB = 1 AND [dbVsazVTOB] IS NULL) OR ([dbVsazVTOB] = @Original_dbVsazVTOB)) AND " & _
                "((@IsNull_dbPrAfVTOB = 1 AND [dbPrAfVTOB] IS NULL) OR ([dbPrAfVTOB] = @Original_dbPrAfVTOB)) AND " & _
                "((@IsNull_stVyhT_VTOB = 1 AND [stVyhT_VTOB] IS NULL) OR ([stVyhT_VTOB] = @Original_stVyhT_VTOB)) AND " & _
                "((@IsNull_stVyhO_VTOB = 1 AND [stVyhO_VTOB] IS NULL) OR ([stVyhO_VTOB] = @Original_stVyhO_VTOB)) AND " & _
                "((@IsNull_stCodeCurVTOB = 1 AND [stCodeCurVTOB] IS NULL) OR ([stCodeCurVTOB] = @Original_stCodeCurVTOB)) AND " & _
                "((@IsNull_stSaKa5C = 1 AND [stSaKa5C] IS NULL) OR ([stSaKa5C] = @Original_stSaKa5C)) AND " & _
                "((@IsNull_inTypKurNumZaklC = 1 AND [inTypKurNumZaklC] IS NULL) OR ([inTypKurNumZaklC] = @Original_inTypKurNumZaklC)) AND " & _
                "((@IsNull_inTypKurNumAktC = 1 AND [inTypKurNumAktC] IS NULL) OR ([inTypKurNumAktC] = @Original_inTypKurNumAktC)) AND " & _
                "((@IsNull_stBacLay3AktC = 1 AND [stBacLay3AktC] IS NULL) OR ([stBacLay3AktC] = @Original_stBacLay3AktC)) AND " & _
                "((@IsNull_reOddTickC = 1 AND [reOddTickC] IS NULL) OR ([reOddTickC] = @Original_reOddTickC)) AND " & _
                "((@IsNull_dbAmountCurTickC = 1 AND [dbAmountCurTickC] IS NULL) OR ([dbAmountCurTickC] = @Original_dbAmountCurTickC)) AND " & _
                "((@IsNull_byCheckUpDoC = 1 AND [byCheckUpDoC] IS NULL) OR ([byCheckUpDoC] = @Original_byCheckUpDoC)) AND " & _
                "((@IsNull_stCodeCurTickC = 1 AND [stCodeCurTickC] IS NULL) OR ([stCodeCurTickC] = @Original_stCodeCurTickC)) AND " & _
                "((@IsNull_dbVsazVTOC = 1 AND [dbVsazVTOC] IS NULL) OR ([dbVsazVTOC] = @Original_dbVsazVTOC)) AND " & _
                "((@IsNull_dbPrAfVTOC = 1 AND [dbPrAfVTOC] IS NULL) OR ([dbPrAfVTOC] = @Original_dbPrAfVTOC)) AND " & _
                "((@IsNull_stVyhT_VTOC = 1 AND [stVyhT_VTOC] IS NULL) OR ([stVyhT_VTOC] = @Original_stVyhT_VTOC)) AND " & _
                "((@IsNull_stVyhO_VTOC = 1 AND [stVyhO_VTOC] IS NULL) OR ([stVyhO_VTOC] = @Original_stVyhO_VTOC)) AND " & _
                "((@IsNull_stCodeCurVTOC = 1 AND [stCodeCurVTOC] IS NULL) OR ([stCodeCurVTOC] = @Original_stCodeCurVTOC)) AND " & _
                "((@IsNull_stSaKa5D = 1 AND [stSaKa5D] IS NULL) OR ([stSaKa5D] = @Original_stSaKa5D)) AND " & _
                "((@IsNull_inTypKurNumZaklD = 1 AND [inTypKurNumZaklD] IS NULL) OR ([inTypKurNumZaklD] = @Original_inTypKurNumZaklD)) AND " & _
                "((@IsNull_inTypKurNumAktD = 1 AND [inTypKurNumAktD] IS NULL) OR ([inTypKurNumAktD] = @Original_inTypKurNumAktD)) AND " & _
                "((@IsNull_stBacLay3AktD = 1 AND [stBacLay3AktD] IS NULL) OR ([stBacLay3AktD] = @Original_stBacLay3AktD)) AND " & _
                "((@IsNull_reOddTickD = 1 AND [reOddTickD] IS NULL) OR ([reOddTickD] = @Original_reOddTickD)) AND " & _
                "((@IsNull_dbAmountCurTickD = 1 AND [dbAmountCurTickD] IS NULL) OR ([dbAmountCurTickD] = @Original_dbAmountCurTickD)) AND " & _
                "((@IsNull_byCheckUpDoD = 1 AND [byCheckUpDoD] IS NULL) OR ([byCheckUpDoD] = @Original_byCheckUpDoD)) AND " & _
                "((@IsNull_stCodeCurTickD = 1 AND [stCodeCurTickD] IS NULL) OR ([stCodeCurTickD] = @Original_stCodeCurTickD)) AND " & _
                "((@IsNull_dbVsazVTOD = 1 AND [dbVsazVTOD] IS NULL) OR ([dbVsazVTOD] = @Original_dbVsazVTOD)) AND " & _
                "((@IsNull_dbPrAfVTOD = 1 AND [dbPrAfVTOD] IS NULL) OR ([dbPrAfVTOD] = @Original_dbPrAfVTOD)) AND " & _
                "((@IsNull_stVyhT_VTOD = 1 AND [stVyhT_VTOD] IS NULL) OR ([stVyhT_VTOD] = @Original_stVyhT_VTOD)) AND " & _
                "((@IsNull_stVyhO_VTOD = 1 AND [stVyhO_VTOD] IS NULL) OR ([stVyhO_VTOD] = @Original_stVyhO_VTOD)) AND " & _
                "((@IsNull_stCodeCurVTOD = 1 AND [stCodeCurVTOD] IS NULL) OR ([stCodeCurVTOD] = @Original_stCodeCurVTOD)) AND " & _
                "((@IsNull_idAutMatch = 1 AND [idAutMatch] IS NULL) OR ([idAutMatch] = @Original_idAutMatch)) AND " & _
                "((@IsNull_inTipVyhratJenVklad_03 = 1 AND [inTipVyhratJenVklad_03] IS NULL) OR ([inTipVyhratJenVklad_03] = @Original_inTipVyhratJenVklad_03)) AND " & _
                "((@IsNull_stLeague50 = 1 AND [stLeague50] IS NULL) OR ([stLeague50] = @Original_stLeague50)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idAut"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idAut"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_idAut_ListMatch"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "idAut_ListMatch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idAut_ListMatch"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idAut_ListMatch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_daMatchStart"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "daMatchStart"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_daMatchStart"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "daMatchStart"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stMatchDescr"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stMatchDescr"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stMatchDescr"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stMatchDescr"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stMatchDescr3"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stMatchDescr3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stMatchDescr3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stMatchDescr3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_reKoefSum"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "reKoefSum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_reKoefSum"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reKoefSum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_reVkladCelk"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "reVkladCelk"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_reVkladCelk"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reVkladCelk"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_reKoefMax"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "reKoefMax"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_reKoefMax"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reKoefMax"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_reKoefMin"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "reKoefMin"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_reKoefMin"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reKoefMin"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stSaKa5A"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stSaKa5A"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSaKa5A"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSaKa5A"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_inTypKurNumZaklA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inTypKurNumZaklA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_inTypKurNumZaklA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumZaklA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_inTypKurNumAktA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inTypKurNumAktA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_inTypKurNumAktA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumAktA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stBacLay3AktA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stBacLay3AktA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stBacLay3AktA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stBacLay3AktA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_reOddTickA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "reOddTickA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_reOddTickA"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reOddTickA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbAmountCurTickA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbAmountCurTickA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbAmountCurTickA"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbAmountCurTickA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_byCheckUpDoA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "byCheckUpDoA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_byCheckUpDoA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "byCheckUpDoA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stCodeCurTickA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stCodeCurTickA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stCodeCurTickA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurTickA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbVsazVTOA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbVsazVTOA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbVsazVTOA"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbVsazVTOA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbPrAfVTOA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbPrAfVTOA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbPrAfVTOA"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbPrAfVTOA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stVyhT_VTOA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stVyhT_VTOA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stVyhT_VTOA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhT_VTOA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stVyhO_VTOA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stVyhO_VTOA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stVyhO_VTOA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhO_VTOA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stCodeCurVTOA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stCodeCurVTOA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stCodeCurVTOA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurVTOA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stSaKa5B"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stSaKa5B"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSaKa5B"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSaKa5B"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_inTypKurNumZaklB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inTypKurNumZaklB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_inTypKurNumZaklB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumZaklB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_inTypKurNumAktB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inTypKurNumAktB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_inTypKurNumAktB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumAktB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stBacLay3AktB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stBacLay3AktB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stBacLay3AktB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stBacLay3AktB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_reOddTickB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "reOddTickB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_reOddTickB"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reOddTickB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbAmountCurTickB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbAmountCurTickB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbAmountCurTickB"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbAmountCurTickB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_byCheckUpDoB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "byCheckUpDoB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_byCheckUpDoB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "byCheckUpDoB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stCodeCurTickB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stCodeCurTickB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stCodeCurTickB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurTickB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbVsazVTOB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbVsazVTOB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbVsazVTOB"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbVsazVTOB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbPrAfVTOB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbPrAfVTOB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbPrAfVTOB"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbPrAfVTOB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stVyhT_VTOB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stVyhT_VTOB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stVyhT_VTOB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhT_VTOB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stVyhO_VTOB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stVyhO_VTOB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stVyhO_VTOB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhO_VTOB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stCodeCurVTOB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stCodeCurVTOB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stCodeCurVTOB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurVTOB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stSaKa5C"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stSaKa5C"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSaKa5C"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSaKa5C"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_inTypKurNumZaklC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inTypKurNumZaklC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_inTypKurNumZaklC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumZaklC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_inTypKurNumAktC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inTypKurNumAktC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_inTypKurNumAktC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumAktC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stBacLay3AktC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stBacLay3AktC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stBacLay3AktC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stBacLay3AktC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_reOddTickC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "reOddTickC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_reOddTickC"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reOddTickC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbAmountCurTickC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbAmountCurTickC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbAmountCurTickC"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbAmountCurTickC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_byCheckUpDoC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "byCheckUpDoC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_byCheckUpDoC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "byCheckUpDoC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stCodeCurTickC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stCodeCurTickC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stCodeCurTickC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurTickC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbVsazVTOC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbVsazVTOC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbVsazVTOC"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbVsazVTOC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbPrAfVTOC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbPrAfVTOC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbPrAfVTOC"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbPrAfVTOC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stVyhT_VTOC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stVyhT_VTOC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stVyhT_VTOC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhT_VTOC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stVyhO_VTOC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stVyhO_VTOC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stVyhO_VTOC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhO_VTOC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stCodeCurVTOC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stCodeCurVTOC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stCodeCurVTOC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurVTOC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stSaKa5D"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stSaKa5D"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSaKa5D"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSaKa5D"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_inTypKurNumZaklD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inTypKurNumZaklD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_inTypKurNumZaklD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumZaklD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_inTypKurNumAktD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inTypKurNumAktD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_inTypKurNumAktD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumAktD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stBacLay3AktD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stBacLay3AktD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stBacLay3AktD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stBacLay3AktD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_reOddTickD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "reOddTickD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_reOddTickD"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reOddTickD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbAmountCurTickD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbAmountCurTickD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbAmountCurTickD"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbAmountCurTickD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_byCheckUpDoD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "byCheckUpDoD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_byCheckUpDoD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "byCheckUpDoD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stCodeCurTickD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stCodeCurTickD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stCodeCurTickD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurTickD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbVsazVTOD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbVsazVTOD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbVsazVTOD"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbVsazVTOD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbPrAfVTOD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbPrAfVTOD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbPrAfVTOD"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbPrAfVTOD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stVyhT_VTOD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stVyhT_VTOD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stVyhT_VTOD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhT_VTOD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stVyhO_VTOD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stVyhO_VTOD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stVyhO_VTOD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhO_VTOD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stCodeCurVTOD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stCodeCurVTOD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stCodeCurVTOD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurVTOD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_idAutMatch"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "idAutMatch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idAutMatch"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idAutMatch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_inTipVyhratJenVklad_03"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inTipVyhratJenVklad_03"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_inTipVyhratJenVklad_03"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTipVyhratJenVklad_03"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stLeague50"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stLeague50"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stLeague50"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stLeague50"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [BetCombin] ([idAut_ListMatch], [daMatchStart], [stMatchDescr], [stMatchDescr3], [reKoefSum], [reVkladCelk], [reKoefMax], [reKoefMin], " & _
                "[stSaKa5A], [inTypKurNumZaklA], [inTypKurNumAktA], [stBacLay3AktA], [reOddTickA], [dbAmountCurTickA], [byCheckUpDoA], [stCodeCurTickA], [dbVsazVTOA], [dbPrAfVTOA], [stVyhT_VTOA], [stVyhO_VTOA], [stCodeCurVTOA], " & _
                "[stSaKa5B], [inTypKurNumZaklB], [inTypKurNumAktB], [stBacLay3AktB], [reOddTickB], [dbAmountCurTickB], [byCheckUpDoB], [stCodeCurTickB], [dbVsazVTOB], [dbPrAfVTOB], [stVyhT_VTOB], [stVyhO_VTOB], [stCodeCurVTOB], " & _
                "[stSaKa5C], [inTypKurNumZaklC], [inTypKurNumAktC], [stBacLay3AktC], [reOddTickC], [dbAmountCurTickC], [byCheckUpDoC], [stCodeCurTickC], [dbVsazVTOC], [dbPrAfVTOC], [stVyhT_VTOC], [stVyhO_VTOC], [stCodeCurVTOC], " & _
                "[stSaKa5D], [inTypKurNumZaklD], [inTypKurNumAktD], [stBacLay3AktD], [reOddTickD], [dbAmountCurTickD], [byCheckUpDoD], [stCodeCurTickD], [dbVsazVTOD], [dbPrAfVTOD], [stVyhT_VTOD], [stVyhO_VTOD], [stCodeCurVTOD], " & _
                "[idAutMatch], [inTipVyhratJenVklad_03], [stLeague50]) VALUES (@idAut_ListMatch, @daMatchStart, @stMatchDescr, @stMatchDescr3, @reKoefSum, @reVkladCelk, @reKoefMax, @reKoefMin, " & _
                "@stSaKa5A, @inTypKurNumZaklA, @inTypKurNumAktA, @stBacLay3AktA, @reOddTickA, @dbAmountCurTickA, @byCheckUpDoA, @stCodeCurTickA, @dbVsazVTOA, @dbPrAfVTOA, @stVyhT_VTOA, @stVyhO_VTOA, @stCodeCurVTOA, " & _
                "@stSaKa5B, @inTypKurNumZaklB, @inTypKurNumAktB, @stBacLay3AktB, @reOddTickB, @dbAmountCurTickB, @byCheckUpDoB, @stCodeCurTickB, @dbVsazVTOB, @dbPrAfVTOB, @stVyhT_VTOB, @stVyhO_VTOB, @stCodeCurVTOB, " & _
                "@stSaKa5C, @inTypKurNumZaklC, @inTypKurNumAktC, @stBacLay3AktC, @reOddTickC, @dbAmountCurTickC, @byCheckUpDoC, @stCodeCurTickC, @dbVsazVTOC, @dbPrAfVTOC, @stVyhT_VTOC, @stVyhO_VTOC, @stCodeCurVTOC, " & _
                "@stSaKa5D, @inTypKurNumZaklD, @inTypKurNumAktD, @stBacLay3AktD, @reOddTickD, @dbAmountCurTickD, @byCheckUpDoD, @stCodeCurTickD, @dbVsazVTOD, @dbPrAfVTOD, @stVyhT_VTOD, @stVyhO_VTOD, @stCodeCurVTOD, " & _
                "@idAutMatch, @inTipVyhratJenVklad_03, @stLeague50)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idAut_ListMatch"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idAut_ListMatch"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daMatchStart"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "daMatchStart"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stMatchDescr"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stMatchDescr"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stMatchDescr3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stMatchDescr3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@reKoefSum"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reKoefSum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@reVkladCelk"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reVkladCelk"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@reKoefMax"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reKoefMax"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@reKoefMin"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reKoefMin"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSaKa5A"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSaKa5A"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inTypKurNumZaklA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumZaklA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inTypKurNumAktA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumAktA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stBacLay3AktA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stBacLay3AktA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@reOddTickA"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reOddTickA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbAmountCurTickA"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbAmountCurTickA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@byCheckUpDoA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "byCheckUpDoA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stCodeCurTickA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurTickA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbVsazVTOA"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbVsazVTOA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbPrAfVTOA"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbPrAfVTOA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stVyhT_VTOA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhT_VTOA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stVyhO_VTOA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhO_VTOA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stCodeCurVTOA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurVTOA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSaKa5B"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSaKa5B"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inTypKurNumZaklB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumZaklB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inTypKurNumAktB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumAktB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stBacLay3AktB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stBacLay3AktB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@reOddTickB"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reOddTickB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbAmountCurTickB"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbAmountCurTickB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@byCheckUpDoB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "byCheckUpDoB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stCodeCurTickB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurTickB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbVsazVTOB"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbVsazVTOB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbPrAfVTOB"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbPrAfVTOB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stVyhT_VTOB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhT_VTOB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stVyhO_VTOB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhO_VTOB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stCodeCurVTOB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurVTOB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSaKa5C"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSaKa5C"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inTypKurNumZaklC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumZaklC"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inTypKurNumAktC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumAktC"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stBacLay3AktC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stBacLay3AktC"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@reOddTickC"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reOddTickC"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbAmountCurTickC"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbAmountCurTickC"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@byCheckUpDoC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "byCheckUpDoC"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stCodeCurTickC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurTickC"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbVsazVTOC"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbVsazVTOC"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbPrAfVTOC"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbPrAfVTOC"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stVyhT_VTOC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhT_VTOC"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stVyhO_VTOC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhO_VTOC"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stCodeCurVTOC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurVTOC"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSaKa5D"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSaKa5D"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inTypKurNumZaklD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumZaklD"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inTypKurNumAktD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumAktD"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stBacLay3AktD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stBacLay3AktD"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@reOddTickD"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reOddTickD"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbAmountCurTickD"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbAmountCurTickD"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@byCheckUpDoD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "byCheckUpDoD"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stCodeCurTickD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurTickD"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbVsazVTOD"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbVsazVTOD"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbPrAfVTOD"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbPrAfVTOD"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stVyhT_VTOD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhT_VTOD"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stVyhO_VTOD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhO_VTOD"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stCodeCurVTOD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurVTOD"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idAutMatch"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idAutMatch"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inTipVyhratJenVklad_03"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTipVyhratJenVklad_03"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stLeague50"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stLeague50"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [BetCombin] SET [idAut_ListMatch] = @idAut_ListMatch, [daMatchStart] = @daMatchStart, [stMatchDescr] = @stMatchDescr, [stMatchDescr3] = @stMatchDescr3, [reKoefSum] = @reKoefSum, [reVkladCelk] = @reVkladCelk, [reKoefMax] = @reKoefMax, [reKoefMin] = @reKoefMin, " & _
                "[stSaKa5A] = @stSaKa5A, [inTypKurNumZaklA] = @inTypKurNumZaklA, [inTypKurNumAktA] = @inTypKurNumAktA, [stBacLay3AktA] = @stBacLay3AktA, [reOddTickA] = @reOddTickA, [dbAmountCurTickA] = @dbAmountCurTickA, [byCheckUpDoA] = @byCheckUpDoA, [stCodeCurTickA] = @stCodeCurTickA, [dbVsazVTOA] = @dbVsazVTOA, [dbPrAfVTOA] = @dbPrAfVTOA, [stVyhT_VTOA] = @stVyhT_VTOA, [stVyhO_VTOA] = @stVyhO_VTOA, [stCodeCurVTOA] = @stCodeCurVTOA, " & _
                "[stSaKa5B] = @stSaKa5B, [inTypKurNumZaklB] = @inTypKurNumZaklB, [inTypKurNumAktB] = @inTypKurNumAktB, [stBacLay3AktB] = @stBacLay3AktB, [reOddTickB] = @reOddTickB, [dbAmountCurTickB] = @dbAmountCurTickB, [byCheckUpDoB] = @byCheckUpDoB, [stCodeCurTickB] = @stCodeCurTickB, [dbVsazVTOB] = @dbVsazVTOB, [dbPrAfVTOB] = @dbPrAfVTOB, [stVyhT_VTOB] = @stVyhT_VTOB, [stVyhO_VTOB] = @stVyhO_VTOB, [stCodeCurVTOB] = @stCodeCurVTOB, " & _
                "[stSaKa5C] = @stSaKa5C, [inTypKurNumZaklC] = @inTypKurNumZaklC, [inTypKurNumAktC] = @inTypKurNumAktC, [stBacLay3AktC] = @stBacLay3AktC, [reOddTickC] = @reOddTickC, [dbAmountCurTickC] = @dbAmountCurTickC, [byCheckUpDoC] = @byCheckUpDoC, [stCodeCurTickC] = @stCodeCurTickC, [dbVsazVTOC] = @dbVsazVTOC, [dbPrAfVTOC] = @dbPrAfVTOC, [stVyhT_VTOC] = @stVyhT_VTOC, [stVyhO_VTOC] = @stVyhO_VTOC, [stCodeCurVTOC] = @stCodeCurVTOC, " & _
                "[stSaKa5D] = @stSaKa5D, [inTypKurNumZaklD] = @inTypKurNumZaklD, [inTypKurNumAktD] = @inTypKurNumAktD, [stBacLay3AktD] = @stBacLay3AktD, [reOddTickD] = @reOddTickD, [dbAmountCurTickD] = @dbAmountCurTickD, [byCheckUpDoD] = @byCheckUpDoD, [stCodeCurTickD] = @stCodeCurTickD, [dbVsazVTOD] = @dbVsazVTOD, [dbPrAfVTOD] = @dbPrAfVTOD, [stVyhT_VTOD] = @stVyhT_VTOD, [stVyhO_VTOD] = @stVyhO_VTOD, [stCodeCurVTOD] = @stCodeCurVTOD, " & _
                "[idAutMatch] = @idAutMatch, [inTipVyhratJenVklad_03] = @inTipVyhratJenVklad_03, [stLeague50] = @stLeague50 WHERE (([idAut] = @Original_idAut) AND " & _
                "((@IsNull_idAut_ListMatch = 1 AND [idAut_ListMatch] IS NULL) OR ([idAut_ListMatch] = @Original_idAut_ListMatch)) AND " & _
                "((@IsNull_daMatchStart = 1 AND [daMatchStart] IS NULL) OR ([daMatchStart] = @Original_daMatchStart)) AND " & _
                "((@IsNull_stMatchDescr = 1 AND [stMatchDescr] IS NULL) OR ([stMatchDescr] = @Original_stMatchDescr)) AND " & _
                "((@IsNull_stMatchDescr3 = 1 AND [stMatchDescr3] IS NULL) OR ([stMatchDescr3] = @Original_stMatchDescr3)) AND " & _
                "((@IsNull_reKoefSum = 1 AND [reKoefSum] IS NULL) OR ([reKoefSum] = @Original_reKoefSum)) AND " & _
                "((@IsNull_reVkladCelk = 1 AND [reVkladCelk] IS NULL) OR ([reVkladCelk] = @Original_reVkladCelk)) AND " & _
                "((@IsNull_reKoefMax = 1 AND [reKoefMax] IS NULL) OR ([reKoefMax] = @Original_reKoefMax)) AND " & _
                "((@IsNull_reKoefMin = 1 AND [reKoefMin] IS NULL) OR ([reKoefMin] = @Original_reKoefMin)) AND " & _
                "((@IsNull_stSaKa5A = 1 AND [stSaKa5A] IS NULL) OR ([stSaKa5A] = @Original_stSaKa5A)) AND " & _
                "((@IsNull_inTypKurNumZaklA = 1 AND [inTypKurNumZaklA] IS NULL) OR ([inTypKurNumZaklA] = @Original_inTypKurNumZaklA)) AND " & _
                "((@IsNull_inTypKurNumAktA = 1 AND [inTypKurNumAktA] IS NULL) OR ([inTypKurNumAktA] = @Original_inTypKurNumAktA)) AND " & _
                "((@IsNull_stBacLay3AktA = 1 AND [stBacLay3AktA] IS NULL) OR ([stBacLay3AktA] = @Original_stBacLay3AktA)) AND " & _
                "((@IsNull_reOddTickA = 1 AND [reOddTickA] IS NULL) OR ([reOddTickA] = @Original_reOddTickA)) AND " & _
                "((@IsNull_dbAmountCurTickA = 1 AND [dbAmountCurTickA] IS NULL) OR ([dbAmountCurTickA] = @Original_dbAmountCurTickA)) AND " & _
                "((@IsNull_byCheckUpDoA = 1 AND [byCheckUpDoA] IS NULL) OR ([byCheckUpDoA] = @Original_byCheckUpDoA)) AND " & _
                "((@IsNull_stCodeCurTickA = 1 AND [stCodeCurTickA] IS NULL) OR ([stCodeCurTickA] = @Original_stCodeCurTickA)) AND " & _
                "((@IsNull_dbVsazVTOA = 1 AND [dbVsazVTOA] IS NULL) OR ([dbVsazVTOA] = @Original_dbVsazVTOA)) AND " & _
                "((@IsNull_dbPrAfVTOA = 1 AND [dbPrAfVTOA] IS NULL) OR ([dbPrAfVTOA] = @Original_dbPrAfVTOA)) AND " & _
                "((@IsNull_stVyhT_VTOA = 1 AND [stVyhT_VTOA] IS NULL) OR ([stVyhT_VTOA] = @Original_stVyhT_VTOA)) AND " & _
                "((@IsNull_stVyhO_VTOA = 1 AND [stVyhO_VTOA] IS NULL) OR ([stVyhO_VTOA] = @Original_stVyhO_VTOA)) AND " & _
                "((@IsNull_stCodeCurVTOA = 1 AND [stCodeCurVTOA] IS NULL) OR ([stCodeCurVTOA] = @Original_stCodeCurVTOA)) AND " & _
                "((@IsNull_stSaKa5B = 1 AND [stSaKa5B] IS NULL) OR ([stSaKa5B] = @Original_stSaKa5B)) AND " & _
                "((@IsNull_inTypKurNumZaklB = 1 AND [inTypKurNumZaklB] IS NULL) OR ([inTypKurNumZaklB] = @Original_inTypKurNumZaklB)) AND " & _
                "((@IsNull_inTypKurNumAktB = 1 AND [inTypKurNumAktB] IS NULL) OR ([inTypKurNumAktB] = @Original_inTypKurNumAktB)) AND " & _
                "((@IsNull_stBacLay3AktB = 1 AND [stBacLay3AktB] IS NULL) OR ([stBacLay3AktB] = @Original_stBacLay3AktB)) AND " & _
                "((@IsNull_reOddTickB = 1 AND [reOddTickB] IS NULL) OR ([reOddTickB] = @Original_reOddTickB)) AND " & _
                "((@IsNull_dbAmountCurTickB = 1 AND [dbAmountCurTickB] IS NULL) OR ([dbAmountCurTickB] = @Original_dbAmountCurTickB)) AND " & _
                "((@IsNull_byCheckUpDoB = 1 AND [byCheckUpDoB] IS NULL) OR ([byCheckUpDoB] = @Original_byCheckUpDoB)) AND " & _
                "((@IsNull_stCodeCurTickB = 1 AND [stCodeCurTickB] IS NULL) OR ([stCodeCurTickB] = @Original_stCodeCurTickB)) AND " & _
                "((@IsNull_dbVsazVTOB = 1 AND [dbVsazVTOB] IS NULL) OR ([dbVsazVTOB] = @Original_dbVsazVTOB)) AND " & _
                "((@IsNull_dbPrAfVTOB = 1 AND [dbPrAfVTOB] IS NULL) OR ([dbPrAfVTOB] = @Original_dbPrAfVTOB)) AND " & _
                "((@IsNull_stVyhT_VTOB = 1 AND [stVyhT_VTOB] IS NULL) OR ([stVyhT_VTOB] = @Original_stVyhT_VTOB)) AND " & _
                "((@IsNull_stVyhO_VTOB = 1 AND [stVyhO_VTOB] IS NULL) OR ([stVyhO_VTOB] = @Original_stVyhO_VTOB)) AND " & _
                "((@IsNull_stCodeCurVTOB = 1 AND [stCodeCurVTOB] IS NULL) OR ([stCodeCurVTOB] = @Original_stCodeCurVTOB)) AND " & _
                "((@IsNull_stSaKa5C = 1 AND [stSaKa5C] IS NULL) OR ([stSaKa5C] = @Original_stSaKa5C)) AND " & _
                "((@IsNull_inTypKurNumZaklC = 1 AND [inTypKurNumZaklC] IS NULL) OR ([inTypKurNumZaklC] = @Original_inTypKurNumZaklC)) AND " & _
                "((@IsNull_inTypKurNumAktC = 1 AND [inTypKurNumAktC] IS NULL) OR ([inTypKurNumAktC] = @Original_inTypKurNumAktC)) AND " & _
                "((@IsNull_stBacLay3AktC = 1 AND [stBacLay3AktC] IS NULL) OR ([stBacLay3AktC] = @Original_stBacLay3AktC)) AND " & _
                "((@IsNull_reOddTickC = 1 AND [reOddTickC] IS NULL) OR ([reOddTickC] = @Original_reOddTickC)) AND " & _
                "((@IsNull_dbAmountCurTickC = 1 AND [dbAmountCurTickC] IS NULL) OR ([dbAmountCurTickC] = @Original_dbAmountCurTickC)) AND " & _
                "((@IsNull_byCheckUpDoC = 1 AND [byCheckUpDoC] IS NULL) OR ([byCheckUpDoC] = @Original_byCheckUpDoC)) AND " & _
                "((@IsNull_stCodeCurTickC = 1 AND [stCodeCurTickC] IS NULL) OR ([stCodeCurTickC] = @Original_stCodeCurTickC)) AND " & _
                "((@IsNull_dbVsazVTOC = 1 AND [dbVsazVTOC] IS NULL) OR ([dbVsazVTOC] = @Original_dbVsazVTOC)) AND " & _
                "((@IsNull_dbPrAfVTOC = 1 AND [dbPrAfVTOC] IS NULL) OR ([dbPrAfVTOC] = @Original_dbPrAfVTOC)) AND " & _
                "((@IsNull_stVyhT_VTOC = 1 AND [stVyhT_VTOC] IS NULL) OR ([stVyhT_VTOC] = @Original_stVyhT_VTOC)) AND " & _
                "((@IsNull_stVyhO_VTOC = 1 AND [stVyhO_VTOC] IS NULL) OR ([stVyhO_VTOC] = @Original_stVyhO_VTOC)) AND " & _
                "((@IsNull_stCodeCurVTOC = 1 AND [stCodeCurVTOC] IS NULL) OR ([stCodeCurVTOC] = @Original_stCodeCurVTOC)) AND " & _
                "((@IsNull_stSaKa5D = 1 AND [stSaKa5D] IS NULL) OR ([stSaKa5D] = @Original_stSaKa5D)) AND " & _
                "((@IsNull_inTypKurNumZaklD = 1 AND [inTypKurNumZaklD] IS NULL) OR ([inTypKurNumZaklD] = @Original_inTypKurNumZaklD)) AND " & _
                "((@IsNull_inTypKurNumAktD = 1 AND [inTypKurNumAktD] IS NULL) OR ([inTypKurNumAktD] = @Original_inTypKurNumAktD)) AND " & _
                "((@IsNull_stBacLay3AktD = 1 AND [stBacLay3AktD] IS NULL) OR ([stBacLay3AktD] = @Original_stBacLay3AktD)) AND " & _
                "((@IsNull_reOddTickD = 1 AND [reOddTickD] IS NULL) OR ([reOddTickD] = @Original_reOddTickD)) AND " & _
                "((@IsNull_dbAmountCurTickD = 1 AND [dbAmountCurTickD] IS NULL) OR ([dbAmountCurTickD] = @Original_dbAmountCurTickD)) AND " & _
                "((@IsNull_byCheckUpDoD = 1 AND [byCheckUpDoD] IS NULL) OR ([byCheckUpDoD] = @Original_byCheckUpDoD)) AND " & _
                "((@IsNull_stCodeCurTickD = 1 AND [stCodeCurTickD] IS NULL) OR ([stCodeCurTickD] = @Original_stCodeCurTickD)) AND " & _
                "((@IsNull_dbVsazVTOD = 1 AND [dbVsazVTOD] IS NULL) OR ([dbVsazVTOD] = @Original_dbVsazVTOD)) AND " & _
                "((@IsNull_dbPrAfVTOD = 1 AND [dbPrAfVTOD] IS NULL) OR ([dbPrAfVTOD] = @Original_dbPrAfVTOD)) AND " & _
                "((@IsNull_stVyhT_VTOD = 1 AND [stVyhT_VTOD] IS NULL) OR ([stVyhT_VTOD] = @Original_stVyhT_VTOD)) AND " & _
                "((@IsNull_stVyhO_VTOD = 1 AND [stVyhO_VTOD] IS NULL) OR ([stVyhO_VTOD] = @Original_stVyhO_VTOD)) AND " & _
                "((@IsNull_stCodeCurVTOD = 1 AND [stCodeCurVTOD] IS NULL) OR ([stCodeCurVTOD] = @Original_stCodeCurVTOD)) AND " & _
                "((@IsNull_idAutMatch = 1 AND [idAutMatch] IS NULL) OR ([idAutMatch] = @Original_idAutMatch)) AND " & _
                "((@IsNull_inTipVyhratJenVklad_03 = 1 AND [inTipVyhratJenVklad_03] IS NULL) OR ([inTipVyhratJenVklad_03] = @Original_inTipVyhratJenVklad_03)) AND " & _
                "((@IsNull_stLeague50 = 1 AND [stLeague50] IS NULL) OR ([stLeague50] = @Original_stLeague50)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idAut_ListMatch"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idAut_ListMatch"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daMatchStart"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "daMatchStart"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stMatchDescr"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stMatchDescr"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stMatchDescr3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stMatchDescr3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@reKoefSum"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reKoefSum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@reVkladCelk"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reVkladCelk"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@reKoefMax"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reKoefMax"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@reKoefMin"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reKoefMin"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSaKa5A"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSaKa5A"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inTypKurNumZaklA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumZaklA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inTypKurNumAktA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumAktA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stBacLay3AktA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stBacLay3AktA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@reOddTickA"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reOddTickA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbAmountCurTickA"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbAmountCurTickA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@byCheckUpDoA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "byCheckUpDoA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stCodeCurTickA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurTickA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbVsazVTOA"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbVsazVTOA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbPrAfVTOA"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbPrAfVTOA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stVyhT_VTOA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhT_VTOA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stVyhO_VTOA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhO_VTOA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stCodeCurVTOA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurVTOA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSaKa5B"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSaKa5B"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inTypKurNumZaklB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumZaklB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inTypKurNumAktB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumAktB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stBacLay3AktB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stBacLay3AktB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@reOddTickB"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reOddTickB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbAmountCurTickB"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbAmountCurTickB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@byCheckUpDoB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "byCheckUpDoB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stCodeCurTickB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurTickB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbVsazVTOB"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbVsazVTOB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbPrAfVTOB"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbPrAfVTOB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stVyhT_VTOB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhT_VTOB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stVyhO_VTOB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhO_VTOB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stCodeCurVTOB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurVTOB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSaKa5C"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSaKa5C"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inTypKurNumZaklC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumZaklC"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inTypKurNumAktC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumAktC"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stBacLay3AktC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stBacLay3AktC"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@reOddTickC"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reOddTickC"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbAmountCurTickC"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbAmountCurTickC"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@byCheckUpDoC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "byCheckUpDoC"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stCodeCurTickC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurTickC"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbVsazVTOC"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbVsazVTOC"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbPrAfVTOC"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbPrAfVTOC"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stVyhT_VTOC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhT_VTOC"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stVyhO_VTOC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhO_VTOC"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stCodeCurVTOC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurVTOC"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSaKa5D"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSaKa5D"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inTypKurNumZaklD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumZaklD"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inTypKurNumAktD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumAktD"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stBacLay3AktD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stBacLay3AktD"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@reOddTickD"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reOddTickD"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbAmountCurTickD"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbAmountCurTickD"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@byCheckUpDoD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "byCheckUpDoD"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stCodeCurTickD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurTickD"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbVsazVTOD"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbVsazVTOD"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@dbPrAfVTOD"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbPrAfVTOD"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stVyhT_VTOD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhT_VTOD"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stVyhO_VTOD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhO_VTOD"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stCodeCurVTOD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurVTOD"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idAutMatch"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idAutMatch"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inTipVyhratJenVklad_03"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTipVyhratJenVklad_03"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stLeague50"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stLeague50"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idAut"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idAut"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_idAut_ListMatch"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "idAut_ListMatch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idAut_ListMatch"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idAut_ListMatch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_daMatchStart"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "daMatchStart"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_daMatchStart"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "daMatchStart"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stMatchDescr"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stMatchDescr"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stMatchDescr"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stMatchDescr"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stMatchDescr3"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stMatchDescr3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stMatchDescr3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stMatchDescr3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_reKoefSum"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "reKoefSum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_reKoefSum"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reKoefSum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_reVkladCelk"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "reVkladCelk"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_reVkladCelk"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reVkladCelk"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_reKoefMax"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "reKoefMax"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_reKoefMax"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reKoefMax"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_reKoefMin"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "reKoefMin"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_reKoefMin"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reKoefMin"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stSaKa5A"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stSaKa5A"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSaKa5A"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSaKa5A"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_inTypKurNumZaklA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inTypKurNumZaklA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_inTypKurNumZaklA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumZaklA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_inTypKurNumAktA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inTypKurNumAktA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_inTypKurNumAktA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumAktA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stBacLay3AktA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stBacLay3AktA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stBacLay3AktA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stBacLay3AktA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_reOddTickA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "reOddTickA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_reOddTickA"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reOddTickA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbAmountCurTickA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbAmountCurTickA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbAmountCurTickA"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbAmountCurTickA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_byCheckUpDoA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "byCheckUpDoA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_byCheckUpDoA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "byCheckUpDoA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stCodeCurTickA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stCodeCurTickA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stCodeCurTickA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurTickA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbVsazVTOA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbVsazVTOA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbVsazVTOA"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbVsazVTOA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbPrAfVTOA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbPrAfVTOA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbPrAfVTOA"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbPrAfVTOA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stVyhT_VTOA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stVyhT_VTOA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stVyhT_VTOA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhT_VTOA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stVyhO_VTOA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stVyhO_VTOA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stVyhO_VTOA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhO_VTOA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stCodeCurVTOA"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stCodeCurVTOA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stCodeCurVTOA"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurVTOA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stSaKa5B"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stSaKa5B"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSaKa5B"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSaKa5B"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_inTypKurNumZaklB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inTypKurNumZaklB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_inTypKurNumZaklB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumZaklB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_inTypKurNumAktB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inTypKurNumAktB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_inTypKurNumAktB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumAktB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stBacLay3AktB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stBacLay3AktB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stBacLay3AktB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stBacLay3AktB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_reOddTickB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "reOddTickB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_reOddTickB"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reOddTickB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbAmountCurTickB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbAmountCurTickB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbAmountCurTickB"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbAmountCurTickB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_byCheckUpDoB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "byCheckUpDoB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_byCheckUpDoB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "byCheckUpDoB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stCodeCurTickB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stCodeCurTickB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stCodeCurTickB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurTickB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbVsazVTOB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbVsazVTOB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbVsazVTOB"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbVsazVTOB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbPrAfVTOB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbPrAfVTOB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbPrAfVTOB"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbPrAfVTOB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stVyhT_VTOB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stVyhT_VTOB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stVyhT_VTOB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhT_VTOB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stVyhO_VTOB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stVyhO_VTOB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stVyhO_VTOB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhO_VTOB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stCodeCurVTOB"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stCodeCurVTOB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stCodeCurVTOB"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurVTOB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stSaKa5C"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stSaKa5C"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSaKa5C"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSaKa5C"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_inTypKurNumZaklC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inTypKurNumZaklC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_inTypKurNumZaklC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumZaklC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_inTypKurNumAktC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inTypKurNumAktC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_inTypKurNumAktC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumAktC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stBacLay3AktC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stBacLay3AktC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stBacLay3AktC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stBacLay3AktC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_reOddTickC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "reOddTickC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_reOddTickC"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reOddTickC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbAmountCurTickC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbAmountCurTickC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbAmountCurTickC"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbAmountCurTickC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_byCheckUpDoC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "byCheckUpDoC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_byCheckUpDoC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "byCheckUpDoC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stCodeCurTickC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stCodeCurTickC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stCodeCurTickC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurTickC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbVsazVTOC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbVsazVTOC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbVsazVTOC"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbVsazVTOC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbPrAfVTOC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbPrAfVTOC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbPrAfVTOC"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbPrAfVTOC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stVyhT_VTOC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stVyhT_VTOC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stVyhT_VTOC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhT_VTOC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stVyhO_VTOC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stVyhO_VTOC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stVyhO_VTOC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhO_VTOC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stCodeCurVTOC"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stCodeCurVTOC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stCodeCurVTOC"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurVTOC"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stSaKa5D"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stSaKa5D"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stSaKa5D"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stSaKa5D"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_inTypKurNumZaklD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inTypKurNumZaklD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_inTypKurNumZaklD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumZaklD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_inTypKurNumAktD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inTypKurNumAktD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_inTypKurNumAktD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTypKurNumAktD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stBacLay3AktD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stBacLay3AktD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stBacLay3AktD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stBacLay3AktD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_reOddTickD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "reOddTickD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_reOddTickD"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "reOddTickD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbAmountCurTickD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbAmountCurTickD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbAmountCurTickD"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbAmountCurTickD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_byCheckUpDoD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "byCheckUpDoD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_byCheckUpDoD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "byCheckUpDoD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stCodeCurTickD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stCodeCurTickD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stCodeCurTickD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurTickD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbVsazVTOD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbVsazVTOD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbVsazVTOD"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbVsazVTOD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_dbPrAfVTOD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "dbPrAfVTOD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_dbPrAfVTOD"
            param.DbType = Global.System.Data.DbType.Single
            param.DbType = Global.System.Data.DbType.Single
            param.SourceColumn = "dbPrAfVTOD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stVyhT_VTOD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stVyhT_VTOD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stVyhT_VTOD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhT_VTOD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stVyhO_VTOD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stVyhO_VTOD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stVyhO_VTOD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stVyhO_VTOD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stCodeCurVTOD"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stCodeCurVTOD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stCodeCurVTOD"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stCodeCurVTOD"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_idAutMatch"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "idAutMatch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idAutMatch"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "idAutMatch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_inTipVyhratJenVklad_03"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "inTipVyhratJenVklad_03"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_inTipVyhratJenVklad_03"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "inTipVyhratJenVklad_03"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_stLeague50"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "stLeague50"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stLeague50"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "stLeague50"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
    End Class
    
End Namespace
