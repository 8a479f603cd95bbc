Namespace ZalteVikSQLiDataSetTableAdapters
    
    Partial Public Class ListMatchTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(23) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT idAut, stEvent_ID, stSport3, stKodSta3, stKodSou5, stKodWom3, stCSN, shPri"& _ 
                "o, stStates19, stLeague50, stSpo3Sta3Sou5Wom3, daDateTimeMatchGMT, daDateTimeMa"& _ 
                "tchUser, stMatch50, reKoefReturn, stOrder50, stZkrDom5, stZkrHos5, inUrovSho, st"& _ 
                "Sour2, boDownCyk, stHosteSort20, boAmeInv, loPocOddsBookOrExch FROM ListMatch"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM ListMatch " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE ( idAut =@Original_id"& _ 
                "Aut) OR ( daDateTimeMatchUser < @daDateTimeMatchUserMIN) "
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idAut"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "idAut"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUserMIN"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT idAut, stEvent_ID, stSport3, stKodSta3, stKodSou5, stKodWom3, stCSN, shPri"& _ 
                "o, stStates19, stLeague50, stSpo3Sta3Sou5Wom3, daDateTimeMatchGMT, daDateTimeMa"& _ 
                "tchUser, stMatch50, reKoefReturn, stOrder50, stZkrDom5, stZkrHos5, inUrovSho, st"& _ 
                "Sour2, boDownCyk, stHosteSort20, boAmeInv, loPocOddsBookOrExch FROM ListMatch WH"& _ 
                "ERE (daDateTimeMatchGMT >= @daDatCasGMT_OD) AND (daDateTimeMatchGMT <= @daDatCas"& _ 
                "GMT_DO) ORDER BY stSpo3Sta3Sou5Wom3"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDatCasGMT_OD"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchGMT"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDatCasGMT_DO"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchGMT"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT idAut, stEvent_ID, stSport3, stKodSta3, stKodSou5, stKodWom3, stCSN, shPri"& _ 
                "o, stStates19, stLeague50, stSpo3Sta3Sou5Wom3, daDateTimeMatchGMT, daDateTimeMa"& _ 
                "tchUser, stMatch50, reKoefReturn, stOrder50, stZkrDom5, stZkrHos5, inUrovSho, st"& _ 
                "Sour2, boDownCyk, stHosteSort20, boAmeInv, loPocOddsBookOrExch FROM ListMatch WH"& _ 
                "ERE " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(loPocOddsBookOrExch>=@loPocOddsBookOrExchMIN) AND" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "("& _ 
                "(daDateTimeMatchUser >= @daDateTimeMatchUserMIN) AND (stSport3 LIKE @stSport3LI"& _ 
                "KE0) AND (shPrio >= @shPrioMIN) AND (stSport3 LIKE @stSport3LIKE1) OR (daDateTim"& _ 
                "eMatchUser >= @daDateTimeMatchUserMIN) AND (stSport3 LIKE @stSport3LIKE0) AND (s"& _ 
                "hPrio >= @shPrioMIN) AND (stStates19 LIKE @stStates19LIKE0) OR (daDateTimeMatchU"& _ 
                "ser >= @daDateTimeMatchUserMIN) AND (stSport3 LIKE @stSport3LIKE0) AND (shPrio >"& _ 
                "= @shPrioMIN) AND (stStates19 LIKE @stStates19LIKE1) OR (daDateTimeMatchUser >= "& _ 
                "@daDateTimeMatchUserMIN) AND (stSport3 LIKE @stSport3LIKE0) AND (shPrio >= @shPr"& _ 
                "ioMIN) AND (stStates19 LIKE @stStates19LIKE2) OR (daDateTimeMatchUser >= @daDate"& _ 
                "TimeMatchUserMIN) AND (stSport3 LIKE @stSport3LIKE0) AND (shPrio >= @shPrioMIN) "& _ 
                "AND (stStates19 LIKE @stStates19LIKE3) OR (daDateTimeMatchUser >= @daDateTimeMat"& _ 
                "chUserMIN) AND (stSport3 LIKE @stSport3LIKE0) AND (shPrio >= @shPrioMIN) AND (st"& _ 
                "States19 LIKE @stStates19LIKE4) OR (daDateTimeMatchUser >= @daDateTimeMatchUserM"& _ 
                "IN) AND (stSport3 LIKE @stSport3LIKE0) AND (shPrio >= @shPrioMIN) AND (stStates19"& _ 
                " LIKE @stStates19LIKE5) OR (daDateTimeMatchUser >= @daDateTimeMatchUserMIN) AND "& _ 
                "(stSport3 LIKE @stSport3LIKE0) AND (shPrio >= @shPrioMIN) AND (stStates19 LIKE @s"& _ 
                "tStates19LIKE6) OR (daDateTimeMatchUser >= @daDateTimeMatchUserMIN) AND (stSport3"& _ 
                " LIKE @stSport3LIKE0) AND (shPrio >= @shPrioMIN) AND (stStates19 LIKE @stStates19"& _ 
                "LIKE7) OR (daDateTimeMatchUser >= @daDateTimeMatchUserMIN) AND (stSport3 LIKE @st"& _ 
                "Sport3LIKE0) AND (shPrio >= @shPrioMIN) AND (stStates19 LIKE @stStates19LIKE8)) O"& _ 
                "RDER BY daDateTimeMatchUser, stLeague50"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUserMIN"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSport3LIKE0"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSport3"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shPrioMIN"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "shPrio"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSport3LIKE1"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSport3"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE0"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE1"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE2"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE3"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE4"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE5"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE6"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE7"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE8"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@loPocOddsBookOrExchMIN"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Decimal
            param.Size = 8
            param.SourceColumn = "loPocOddsBookOrExch"
            Me._commandCollection(3).Parameters.Add(param)
            Me._commandCollection(4) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT idAut, stEvent_ID, stSport3, stKodSta3, stKodSou5, stKodWom3, stCSN, shPri"& _ 
                "o, stStates19, stLeague50, stSpo3Sta3Sou5Wom3, daDateTimeMatchGMT, daDateTimeMa"& _ 
                "tchUser, stMatch50, reKoefReturn, stOrder50, stZkrDom5, stZkrHos5, inUrovSho, st"& _ 
                "Sour2, boDownCyk, stHosteSort20, boAmeInv, loPocOddsBookOrExch FROM ListMatch WH"& _ 
                "ERE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(loPocOddsBookOrExch>=@loPocOddsBookOrExchMIN) AND" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "("& _ 
                "(daDateTimeMatchUser >= @daDateTimeMatchUserMIN) AND (stSport3 LIKE @stSport3LI"& _ 
                "KE0) AND (shPrio >= @shPrioMIN) AND (stSport3 LIKE @stSport3LIKE1) OR (daDateTim"& _ 
                "eMatchUser >= @daDateTimeMatchUserMIN) AND (stSport3 LIKE @stSport3LIKE0) AND (s"& _ 
                "hPrio >= @shPrioMIN) AND (stStates19 LIKE @stStates19LIKE0) OR (daDateTimeMatchU"& _ 
                "ser >= @daDateTimeMatchUserMIN) AND (stSport3 LIKE @stSport3LIKE0) AND (shPrio >"& _ 
                "= @shPrioMIN) AND (stStates19 LIKE @stStates19LIKE1) OR (daDateTimeMatchUser >= "& _ 
                "@daDateTimeMatchUserMIN) AND (stSport3 LIKE @stSport3LIKE0) AND (shPrio >= @shPr"& _ 
                "ioMIN) AND (stStates19 LIKE @stStates19LIKE2) OR (daDateTimeMatchUser >= @daDate"& _ 
                "TimeMatchUserMIN) AND (stSport3 LIKE @stSport3LIKE0) AND (shPrio >= @shPrioMIN) "& _ 
                "AND (stStates19 LIKE @stStates19LIKE3) OR (daDateTimeMatchUser >= @daDateTimeMat"& _ 
                "chUserMIN) AND (stSport3 LIKE @stSport3LIKE0) AND (shPrio >= @shPrioMIN) AND (st"& _ 
                "States19 LIKE @stStates19LIKE4) OR (daDateTimeMatchUser >= @daDateTimeMatchUserM"& _ 
                "IN) AND (stSport3 LIKE @stSport3LIKE0) AND (shPrio >= @shPrioMIN) AND (stStates19"& _ 
                " LIKE @stStates19LIKE5) OR (daDateTimeMatchUser >= @daDateTimeMatchUserMIN) AND "& _ 
                "(stSport3 LIKE @stSport3LIKE0) AND (shPrio >= @shPrioMIN) AND (stStates19 LIKE @s"& _ 
                "tStates19LIKE6) OR (daDateTimeMatchUser >= @daDateTimeMatchUserMIN) AND (stSport3"& _ 
                " LIKE @stSport3LIKE0) AND (shPrio >= @shPrioMIN) AND (stStates19 LIKE @stStates19"& _ 
                "LIKE7) OR (daDateTimeMatchUser >= @daDateTimeMatchUserMIN) AND (stSport3 LIKE @st"& _ 
                "Sport3LIKE0) AND (shPrio >= @shPrioMIN) AND (stStates19 LIKE @stStates19LIKE8)) O"& _ 
                "RDER BY stHosteSort20, daDateTimeMatchUser"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUserMIN"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSport3LIKE0"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSport3"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shPrioMIN"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "shPrio"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSport3LIKE1"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSport3"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE0"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE1"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE2"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE3"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE4"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE5"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE6"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE7"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE8"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@loPocOddsBookOrExchMIN"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Decimal
            param.Size = 8
            param.SourceColumn = "loPocOddsBookOrExch"
            Me._commandCollection(4).Parameters.Add(param)
            Me._commandCollection(5) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT stZkrDom5, stZkrHos5, daDateTimeMatchGMT FROM ListMatch WHERE (idAut = @id"& _ 
                "Aut)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idAut"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "idAut"
            Me._commandCollection(5).Parameters.Add(param)
            Me._commandCollection(6) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT idAut, stEvent_ID, stSport3, stKodSta3, stKodSou5, stKodWom3, stCSN, shPri"& _ 
                "o, stStates19, stLeague50, stSpo3Sta3Sou5Wom3, daDateTimeMatchGMT, daDateTimeMa"& _ 
                "tchUser, stMatch50, reKoefReturn, stOrder50, stZkrDom5, stZkrHos5, inUrovSho, st"& _ 
                "Sour2, boDownCyk, stHosteSort20, boAmeInv, loPocOddsBookOrExch FROM ListMatch WH"& _ 
                "ERE " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(loPocOddsBookOrExch>=@loPocOddsBookOrExchMIN) AND" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "("& _ 
                "(daDateTimeMatchUser >= @daDateTimeMatchUserMIN) AND (stSport3 LIKE @stSport3LI"& _ 
                "KE0) AND (shPrio >= @shPrioMIN) AND (stSport3 LIKE @stSport3LIKE1) OR (daDateTim"& _ 
                "eMatchUser >= @daDateTimeMatchUserMIN) AND (stSport3 LIKE @stSport3LIKE0) AND (s"& _ 
                "hPrio >= @shPrioMIN) AND (stStates19 LIKE @stStates19LIKE0) OR (daDateTimeMatchU"& _ 
                "ser >= @daDateTimeMatchUserMIN) AND (stSport3 LIKE @stSport3LIKE0) AND (shPrio >"& _ 
                "= @shPrioMIN) AND (stStates19 LIKE @stStates19LIKE1) OR (daDateTimeMatchUser >= "& _ 
                "@daDateTimeMatchUserMIN) AND (stSport3 LIKE @stSport3LIKE0) AND (shPrio >= @shPr"& _ 
                "ioMIN) AND (stStates19 LIKE @stStates19LIKE2) OR (daDateTimeMatchUser >= @daDate"& _ 
                "TimeMatchUserMIN) AND (stSport3 LIKE @stSport3LIKE0) AND (shPrio >= @shPrioMIN) "& _ 
                "AND (stStates19 LIKE @stStates19LIKE3) OR (daDateTimeMatchUser >= @daDateTimeMat"& _ 
                "chUserMIN) AND (stSport3 LIKE @stSport3LIKE0) AND (shPrio >= @shPrioMIN) AND (st"& _ 
                "States19 LIKE @stStates19LIKE4) OR (daDateTimeMatchUser >= @daDateTimeMatchUserM"& _ 
                "IN) AND (stSport3 LIKE @stSport3LIKE0) AND (shPrio >= @shPrioMIN) AND (stStates19"& _ 
                " LIKE @stStates19LIKE5) OR (daDateTimeMatchUser >= @daDateTimeMatchUserMIN) AND "& _ 
                "(stSport3 LIKE @stSport3LIKE0) AND (shPrio >= @shPrioMIN) AND (stStates19 LIKE @s"& _ 
                "tStates19LIKE6) OR (daDateTimeMatchUser >= @daDateTimeMatchUserMIN) AND (stSport3"& _ 
                " LIKE @stSport3LIKE0) AND (shPrio >= @shPrioMIN) AND (stStates19 LIKE @stStates19"& _ 
                "LIKE7) OR (daDateTimeMatchUser >= @daDateTimeMatchUserMIN) AND (stSport3 LIKE @st"& _ 
                "Sport3LIKE0) AND (shPrio >= @shPrioMIN) AND (stStates19 LIKE @stStates19LIKE8)) O"& _ 
                "RDER BY stMatch50, daDateTimeMatchUser"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUserMIN"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSport3LIKE0"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSport3"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shPrioMIN"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "shPrio"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSport3LIKE1"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSport3"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE0"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE1"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE2"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE3"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE4"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE5"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE6"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE7"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE8"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@loPocOddsBookOrExchMIN"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Decimal
            param.Size = 8
            param.SourceColumn = "loPocOddsBookOrExch"
            Me._commandCollection(6).Parameters.Add(param)
            Me._commandCollection(7) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT idAut, stEvent_ID, stSport3, stKodSta3, stKodSou5, stKodWom3, stCSN, shPri"& _ 
                "o, stStates19, stLeague50, stSpo3Sta3Sou5Wom3, daDateTimeMatchGMT, daDateTimeMa"& _ 
                "tchUser, stMatch50, reKoefReturn, stOrder50, stZkrDom5, stZkrHos5, inUrovSho, st"& _ 
                "Sour2, boDownCyk, stHosteSort20, boAmeInv, loPocOddsBookOrExch FROM ListMatch WH"& _ 
                "ERE " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(loPocOddsBookOrExch>=@loPocOddsBookOrExchMIN) AND" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "("& _ 
                "(daDateTimeMatchUser >= @daDateTimeMatchUserMIN) AND (stSport3 LIKE @stSport3LI"& _ 
                "KE0) AND (shPrio >= @shPrioMIN) AND (stSport3 LIKE @stSport3LIKE1) OR (daDateTim"& _ 
                "eMatchUser >= @daDateTimeMatchUserMIN) AND (stSport3 LIKE @stSport3LIKE0) AND (s"& _ 
                "hPrio >= @shPrioMIN) AND (stStates19 LIKE @stStates19LIKE0) OR (daDateTimeMatchU"& _ 
                "ser >= @daDateTimeMatchUserMIN) AND (stSport3 LIKE @stSport3LIKE0) AND (shPrio >"& _ 
                "= @shPrioMIN) AND (stStates19 LIKE @stStates19LIKE1) OR (daDateTimeMatchUser >= "& _ 
                "@daDateTimeMatchUserMIN) AND (stSport3 LIKE @stSport3LIKE0) AND (shPrio >= @shPr"& _ 
                "ioMIN) AND (stStates19 LIKE @stStates19LIKE2) OR (daDateTimeMatchUser >= @daDate"& _ 
                "TimeMatchUserMIN) AND (stSport3 LIKE @stSport3LIKE0) AND (shPrio >= @shPrioMIN) "& _ 
                "AND (stStates19 LIKE @stStates19LIKE3) OR (daDateTimeMatchUser >= @daDateTimeMat"& _ 
                "chUserMIN) AND (stSport3 LIKE @stSport3LIKE0) AND (shPrio >= @shPrioMIN) AND (st"& _ 
                "States19 LIKE @stStates19LIKE4) OR (daDateTimeMatchUser >= @daDateTimeMatchUserM"& _ 
                "IN) AND (stSport3 LIKE @stSport3LIKE0) AND (shPrio >= @shPrioMIN) AND (stStates19"& _ 
                " LIKE @stStates19LIKE5) OR (daDateTimeMatchUser >= @daDateTimeMatchUserMIN) AND "& _ 
                "(stSport3 LIKE @stSport3LIKE0) AND (shPrio >= @shPrioMIN) AND (stStates19 LIKE @s"& _ 
                "tStates19LIKE6) OR (daDateTimeMatchUser >= @daDateTimeMatchUserMIN) AND (stSport3"& _ 
                " LIKE @stSport3LIKE0) AND (shPrio >= @shPrioMIN) AND (stStates19 LIKE @stStates19"& _ 
                "LIKE7) OR (daDateTimeMatchUser >= @daDateTimeMatchUserMIN) AND (stSport3 LIKE @st"& _ 
                "Sport3LIKE0) AND (shPrio >= @shPrioMIN) AND (stStates19 LIKE @stStates19LIKE8)) O"& _ 
                "RDER BY stSport3, stLeague50, daDateTimeMatchUser"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUserMIN"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSport3LIKE0"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSport3"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shPrioMIN"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "shPrio"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSport3LIKE1"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSport3"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE0"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE1"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE2"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE3"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE4"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE5"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE6"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE7"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19LIKE8"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@loPocOddsBookOrExchMIN"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Decimal
            param.Size = 8
            param.SourceColumn = "loPocOddsBookOrExch"
            Me._commandCollection(7).Parameters.Add(param)
            Me._commandCollection(8) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT idAut, stEvent_ID, stSport3, stKodSta3, stKodSou5, stKodWom3, stCSN, shPri"& _ 
                "o, stStates19, stLeague50, stSpo3Sta3Sou5Wom3, daDateTimeMatchGMT, daDateTimeMa"& _ 
                "tchUser, stMatch50, reKoefReturn, stOrder50, stZkrDom5, stZkrHos5, inUrovSho, st"& _ 
                "Sour2, boDownCyk, stHosteSort20, boAmeInv, loPocOddsBookOrExch FROM ListMatch WH"& _ 
                "ERE (stLeague50 = @Original_stLeague50)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_stLeague50"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stLeague50"
            Me._commandCollection(8).Parameters.Add(param)
            Me._commandCollection(9) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT idAut, stEvent_ID, stSport3, stKodSta3, stKodSou5, stKodWom3, stCSN, shPri"& _ 
                "o, stStates19, stLeague50, stSpo3Sta3Sou5Wom3, daDateTimeMatchGMT, daDateTimeMa"& _ 
                "tchUser, stMatch50, reKoefReturn, stOrder50, stZkrDom5, stZkrHos5, inUrovSho, st"& _ 
                "Sour2, boDownCyk, stHosteSort20, boAmeInv, loPocOddsBookOrExch FROM ListMatch WH"& _ 
                "ERE (stEvent_ID = @stEvent_ID)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_ID"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            Me._commandCollection(9).Parameters.Add(param)
            Me._commandCollection(10) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT idAut, stEvent_ID, loPocOddsBookOrExch FROM ListMatch WHERE (daDateTimeMat"& _ 
                "chGMT >= @daDatCasGMT_OD) AND (daDateTimeMatchGMT <= @daDatCasGMT_DO) ORDER BY s"& _ 
                "tEvent_ID"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDatCasGMT_OD"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchGMT"
            Me._commandCollection(10).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDatCasGMT_DO"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchGMT"
            Me._commandCollection(10).Parameters.Add(param)
            Me._commandCollection(11) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "INSERT INTO ListMatch ( stEvent_ID, stSport3, stKodSta3, stKodSou5, stKodWom3, st"& _ 
                "CSN, shPrio, stStates19, stLeague50, stSpo3Sta3Sou5Wom3, daDateTimeMatchGMT, daD"& _ 
                "ateTimeMatchUser, stMatch50, reKoefReturn, stOrder50, stZkrDom5, stZkrHos5, inUr"& _ 
                "ovSho, stSour2, boDownCyk, stHosteSort20, boAmeInv ) VALUES (@stEvent_ID, @stSpo"& _ 
                "rt3, @stKodSta3, @stKodSou5, @stKodWom3, @stCSN, @shPrio, @stStates19, @stLeague5"& _ 
                "0, @stSpo3Sta3Sou5Wom3, @daDateTimeMatchGMT, @daDateTimeMatchUser, @stMatch50, @"& _ 
                "reKoefReturn, @stOrder50, @stZkrDom5, @stZkrHos5, @inUrovSho, @stSour2, @boDownC"& _ 
                "yk, @stHosteSort20, @boAmeInv)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_ID"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSport3"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSport3"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKodSta3"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKodSta3"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKodSou5"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKodSou5"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKodWom3"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKodWom3"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stCSN"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stCSN"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shPrio"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "shPrio"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stLeague50"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stLeague50"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSpo3Sta3Sou5Wom3"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSpo3Sta3Sou5Wom3"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchGMT"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchGMT"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUser"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stMatch50"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stMatch50"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@reKoefReturn"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.[Single]
            param.Size = 4
            param.SourceColumn = "reKoefReturn"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stOrder50"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stOrder50"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stZkrDom5"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stZkrDom5"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stZkrHos5"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stZkrHos5"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@inUrovSho"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inUrovSho"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSour2"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSour2"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@boDownCyk"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.Size = 1
            param.SourceColumn = "boDownCyk"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stHosteSort20"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stHosteSort20"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@boAmeInv"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.Size = 1
            param.SourceColumn = "boAmeInv"
            Me._commandCollection(11).Parameters.Add(param)
            Me._commandCollection(12) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT idAut, loPocOddsBookOrExch FROM ListMatch WHERE (stEvent_ID = @stEvent_ID)"& _ 
                ""
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_ID"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            Me._commandCollection(12).Parameters.Add(param)
            Me._commandCollection(13) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT idAut, loPocOddsBookOrExch FROM ListMatch WHERE (stSport3 LIKE @stSport3LI"& _ 
                "KE) AND (daDateTimeMatchUser >= @daDateTimeMatchUserOD) AND (daDateTimeMatchUser"& _ 
                " <= @daDateTimeMatchUserDO) AND (stKodWom3 LIKE @stKodWom3LIKE) AND (stKodSou5 L"& _ 
                "IKE @stKodSou5LIKE) AND (stKodSta3 LIKE @stKodSta3LIKE) AND (stZkrDom5 = @stZkrD"& _ 
                "om5 OR stZkrDom5 = '' OR stZkrDom5 IS NULL) AND (stZkrHos5 = @stZkrHos5 OR stZkr"& _ 
                "Hos5 = '' OR stZkrHos5 IS NULL) AND (stZkrDom5 <> '') AND (NOT (stZkrDom5 IS NUL"& _ 
                "L)) OR (stSport3 LIKE @stSport3LIKE) AND (daDateTimeMatchUser >= @daDateTimeMatc"& _ 
                "hUserOD) AND (daDateTimeMatchUser <= @daDateTimeMatchUserDO) AND (stKodWom3 LIKE"& _ 
                " @stKodWom3LIKE) AND (stKodSou5 LIKE @stKodSou5LIKE) AND (stKodSta3 LIKE @stKodS"& _ 
                "ta3LIKE) AND (stZkrDom5 = @stZkrDom5 OR stZkrDom5 = '' OR stZkrDom5 IS NULL) AND"& _ 
                " (stZkrHos5 = @stZkrHos5 OR stZkrHos5 = '' OR stZkrHos5 IS NULL) AND (stZkrHos5 "& _ 
                "<> '') AND (NOT (stZkrHos5 IS NULL))"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSport3LIKE"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSport3"
            Me._commandCollection(13).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUserOD"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(13).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUserDO"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(13).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKodWom3LIKE"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKodWom3"
            Me._commandCollection(13).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKodSou5LIKE"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKodSou5"
            Me._commandCollection(13).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKodSta3LIKE"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKodSta3"
            Me._commandCollection(13).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stZkrDom5"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stZkrDom5"
            Me._commandCollection(13).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stZkrHos5"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stZkrHos5"
            Me._commandCollection(13).Parameters.Add(param)
            Me._commandCollection(14) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT idAut, loPocOddsBookOrExch FROM ListMatch WHERE (stSport3 LIKE @stSport3) "& _ 
                "AND (daDateTimeMatchUser >= @daDateTimeMatchUserMIN) AND (daDateTimeMatchUser <="& _ 
                " @daDateTimeMatchUserMAX) AND (stKodWom3 LIKE @stKodWom3LIKE) AND (stZkrDom5 = @"& _ 
                "stZkrDom5) AND (stZkrHos5 = @stZkrHos5) AND (stKodSou5 LIKE @stKodSou5LIKE) AND ("& _ 
                "stKodSta3 LIKE @stKodSta3LIKE)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSport3"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSport3"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUserMIN"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUserMAX"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKodWom3LIKE"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKodWom3"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stZkrDom5"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stZkrDom5"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stZkrHos5"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stZkrHos5"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKodSou5LIKE"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKodSou5"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKodSta3LIKE"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKodSta3"
            Me._commandCollection(14).Parameters.Add(param)
            Me._commandCollection(15) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT idAut, loPocOddsBookOrExch FROM ListMatch WHERE (stSport3 LIKE @stSport3LI"& _ 
                "KE) AND (daDateTimeMatchUser >= @daDateTimeMatchUserOD) AND (daDateTimeMatchUser"& _ 
                " <= @daDateTimeMatchUserDO) AND (stKodWom3 LIKE @stKodWom3LIKE) AND (stZkrDom5 L"& _ 
                "IKE @stZkrDom5LIKE) AND (stZkrHos5 LIKE @stZkrHos5LIKE) AND (stKodSou5 LIKE @stK"& _ 
                "odSou5LIKE) AND (stKodSta3 LIKE @stKodSta3LIKE)"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSport3LIKE"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSport3"
            Me._commandCollection(15).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUserOD"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(15).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUserDO"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(15).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKodWom3LIKE"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKodWom3"
            Me._commandCollection(15).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stZkrDom5LIKE"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stZkrDom5"
            Me._commandCollection(15).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stZkrHos5LIKE"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stZkrHos5"
            Me._commandCollection(15).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKodSou5LIKE"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKodSou5"
            Me._commandCollection(15).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKodSta3LIKE"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKodSta3"
            Me._commandCollection(15).Parameters.Add(param)
            Me._commandCollection(16) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT idAut, loPocOddsBookOrExch FROM ListMatch WHERE (stSport3 LIKE @stSport3LI"& _ 
                "KE) AND (daDateTimeMatchUser >= @daDateTimeMatchUserOD) AND (daDateTimeMatchUser"& _ 
                " <= @daDateTimeMatchUserDO) AND (stKodWom3 LIKE @stKodWom3LIKE) AND (stZkrDom5 ="& _ 
                " @stZkrDom5) OR (stSport3 LIKE @stSport3LIKE) AND (daDateTimeMatchUser >= @daDat"& _ 
                "eTimeMatchUserOD) AND (daDateTimeMatchUser <= @daDateTimeMatchUserDO) AND (stKodW"& _ 
                "om3 LIKE @stKodWom3LIKE) AND (stZkrHos5 = @stZkrHos5)"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSport3LIKE"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSport3"
            Me._commandCollection(16).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUserOD"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(16).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUserDO"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(16).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKodWom3LIKE"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKodWom3"
            Me._commandCollection(16).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stZkrDom5"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stZkrDom5"
            Me._commandCollection(16).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stZkrHos5"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stZkrHos5"
            Me._commandCollection(16).Parameters.Add(param)
            Me._commandCollection(17) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT daDateTimeMatchUser FROM ListMatch WHERE (idAut = @idAut)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idAut"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "idAut"
            Me._commandCollection(17).Parameters.Add(param)
            Me._commandCollection(18) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT stMatch50, loPocOddsBookOrExch FROM ListMatch WHERE (idAut = @idAut)"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@idAut"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "idAut"
            Me._commandCollection(18).Parameters.Add(param)
            Me._commandCollection(19) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "UPDATE ListMatch SET stEvent_ID = @stEvent_ID, stSport3 = @stSport3, stKodSta3 = "& _ 
                "@stKodSta3, stKodSou5 = @stKodSou5, stKodWom3 = @stKodWom3, stLeague50 = @stLeagu"& _ 
                "e50, stSpo3Sta3Sou5Wom3 = @stSpo3Sta3Sou5Wom3, daDateTimeMatchGMT = @daDateTimeM"& _ 
                "atchGMT, daDateTimeMatchUser = @daDateTimeMatchUser, stMatch50 = @stMatch50, stZ"& _ 
                "krDom5 = @stZkrDom5, stZkrHos5 = @stZkrHos5,  stSour2 = @stSour2, shPrio = @shPr"& _ 
                "io, stCSN = @stCSN, stStates19 = @stStates19, stHosteSort20 = @stHosteSort20, boA"& _ 
                "meInv = @boAmeInv WHERE idAut = @Original_idAut"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stEvent_ID"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stEvent_ID"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSport3"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSport3"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKodSta3"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKodSta3"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKodSou5"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKodSou5"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stKodWom3"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKodWom3"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stLeague50"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stLeague50"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSpo3Sta3Sou5Wom3"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSpo3Sta3Sou5Wom3"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchGMT"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchGMT"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeMatchUser"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchUser"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stMatch50"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stMatch50"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stZkrDom5"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stZkrDom5"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stZkrHos5"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stZkrHos5"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSour2"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSour2"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@shPrio"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "shPrio"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stCSN"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stCSN"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stStates19"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stStates19"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stHosteSort20"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stHosteSort20"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@boAmeInv"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.Size = 1
            param.SourceColumn = "boAmeInv"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_idAut"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "idAut"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(19).Parameters.Add(param)
            Me._commandCollection(20) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "UPDATE ListMatch SET loPocOddsBookOrExch = " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(SELECT Count(*) "& _ 
                "FROM ListOdds WHERE ListOdds.stEvent_ID = ListMatch.stEvent_ID)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(21) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(21).Connection = Me.Connection
            Me._commandCollection(21).CommandText = "UPDATE ListMatch SET loPocOddsBookOrExch = 111"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(22) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(22).Connection = Me.Connection
            Me._commandCollection(22).CommandText = "SELECT idAut, stEvent_ID, stSport3, stKodSta3, stKodSou5, stKodWom3, stCSN, shPri"& _ 
                "o, stStates19, stLeague50, stSpo3Sta3Sou5Wom3, daDateTimeMatchGMT, daDateTimeMa"& _ 
                "tchUser, stMatch50, reKoefReturn, stOrder50, stZkrDom5, stZkrHos5, inUrovSho, st"& _ 
                "Sour2, boDownCyk, stHosteSort20, boAmeInv, loPocOddsBookOrExch FROM ListMatch WH"& _ 
                "ERE (stSport3 = @OriginalSPO3) AND (stKodSta3 = @OriginalSTA3) AND (stKodSou5 LI"& _ 
                "KE @Sou5_LIKE) AND (stKodWom3 LIKE @Wom3_LIKE) AND (daDateTimeMatchGMT >= @daDa"& _ 
                "teTimeGmtMIN) AND (daDateTimeMatchGMT <= @daDateTimeGmtMAX)"
            Me._commandCollection(22).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@OriginalSPO3"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSport3"
            Me._commandCollection(22).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@OriginalSTA3"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKodSta3"
            Me._commandCollection(22).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Sou5_LIKE"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKodSou5"
            Me._commandCollection(22).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Wom3_LIKE"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stKodWom3"
            Me._commandCollection(22).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeGmtMIN"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchGMT"
            Me._commandCollection(22).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeGmtMAX"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchGMT"
            Me._commandCollection(22).Parameters.Add(param)
            Me._commandCollection(23) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(23).Connection = Me.Connection
            Me._commandCollection(23).CommandText = "SELECT COUNT(*) FROM ListMatch WHERE daDateTimeMatchGMT>=@daDateTimeGmtOD AND daD"& _ 
                "ateTimeMatchGMT<=@daDateTimeGmtDO AND @stSEZNdvoj LIKE '%|'||stEvent_ID||',%'"
            Me._commandCollection(23).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeGmtOD"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchGMT"
            Me._commandCollection(23).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@daDateTimeGmtDO"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daDateTimeMatchGMT"
            Me._commandCollection(23).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@stSEZNdvoj"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = ""
            Me._commandCollection(23).Parameters.Add(param)
        End Sub
        
    End Class
    
End Namespace
