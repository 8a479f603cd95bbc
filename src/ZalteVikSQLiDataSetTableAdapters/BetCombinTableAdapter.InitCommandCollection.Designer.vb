Option Strict Off
Option Explicit On

Namespace ZalteVikSQLiDataSetTableAdapters
    
    Partial Public Class BetCombinTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(6) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT idAut, idAut_ListMatch, daMatchStart, stMatchDescr, stMatchDescr3, reKoefSu"& _ 
                "m, reVkladCelk, reKoefMax, reKoefMin, stSaKa5A, inTypKurNumZaklA, inTypKurNumAkt"& _ 
                "A, stBacLay3AktA, reOddTickA, dbAmountCurTickA, byCheckUpDoA, stCodeCurTickA, db"& _ 
                "VsazVTOA, dbPrAfVTOA, stVyhT_VTOA, stVyhO_VTOA, stCodeCurVTOA, stSaKa5B, inTypKu"& _ 
                "rNumZaklB, inTypKurNumAktB, stBacLay3AktB, reOddTickB, dbAmountCurTickB, byCheck"& _ 
                "UpDoB, stCodeCurTickB, dbVsazVTOB, dbPrAfVTOB, stVyhT_VTOB, stVyhO_VTOB, stCodeC"& _ 
                "urVTOB, stSaKa5C, inTypKurNumZaklC, inTypKurNumAktC, stBacLay3AktC, reOddTickC, "& _ 
                "dbAmountCurTickC, byCheckUpDoC, stCodeCurTickC, dbVsazVTOC, dbPrAfVTOC, stVyhT_V"& _ 
                "TOC, stVyhO_VTOC, stCodeCurVTOC, stSaKa5D, inTypKurNumZaklD, inTypKurNumAktD, st"& _ 
                "BacLay3AktD, reOddTickD, dbAmountCurTickD, byCheckUpDoD, stCodeCurTickD, dbVsazV"& _ 
                "TOD, dbPrAfVTOD, stVyhT_VTOD, stVyhO_VTOD, stCodeCurVTOD, idAutMatch, inTipVyhra"& _ 
                "tJenVklad_03, stLeague50 FROM BetCombin ORDER BY daMatchStart DESC, stMatchDescr"& _ 
                ", stMatchDescr3"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM BetCombin"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                " (idAut = @idAut) OR (daMatchStart < @daMatchStartPRED)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@idAut"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "idAut"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@daMatchStartPRED"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daMatchStart"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New Global.System.Data.SQLite.SQLiteCommand
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT byCheckUpDoA, byCheckUpDoB, byCheckUpDoC, byCheckUpDoD, daMatchStart, dbAmo"& _ 
                "untCurTickA, dbAmountCurTickB, dbAmountCurTickC, dbAmountCurTickD, dbPrAfVTOA, d"& _ 
                "bPrAfVTOB, dbPrAfVTOC, dbPrAfVTOD, dbVsazVTOA, dbVsazVTOB, dbVsazVTOC, dbVsazVTO"& _ 
                "D, idAut, idAutMatch, idAut_ListMatch, inTipVyhratJenVklad_03, inTypKurNumAktA, "& _ 
                "inTypKurNumAktB, inTypKurNumAktC, inTypKurNumAktD, inTypKurNumZaklA, inTypKurNum"& _ 
                "ZaklB, inTypKurNumZaklC, inTypKurNumZaklD, reKoefMax, reKoefMin, reKoefSum, reOdd"& _ 
                "TickA, reOddTickB, reOddTickC, reOddTickD, reVkladCelk, stBacLay3AktA, stBacLay3"& _ 
                "AktB, stBacLay3AktC, stBacLay3AktD, stCodeCurTickA, stCodeCurTickB, stCodeCurTic"& _ 
                "kC, stCodeCurTickD, stCodeCurVTOA, stCodeCurVTOB, stCodeCurVTOC, stCodeCurVTOD, s"& _ 
                "tMatchDescr, stMatchDescr3, stSaKa5A, stSaKa5B, stSaKa5C, stSaKa5D, stVyhO_VTOA,"& _ 
                " stVyhO_VTOB, stVyhO_VTOC, stVyhO_VTOD, stVyhT_VTOA, stVyhT_VTOB, stVyhT_VTOC, s"& _ 
                "tVyhT_VTOD, stLeague50 FROM BetCombin WHERE (stMatchDescr = @stMatchDescr) AND ("& _ 
                "daMatchStart = @daMatchStart) AND (stMatchDescr3 LIKE @stMatchDescr3)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stMatchDescr"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stMatchDescr"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@daMatchStart"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daMatchStart"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stMatchDescr3"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stMatchDescr3"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Global.System.Data.SQLite.SQLiteCommand
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT byCheckUpDoA, byCheckUpDoB, byCheckUpDoC, byCheckUpDoD, daMatchStart, dbAmo"& _ 
                "untCurTickA, dbAmountCurTickB, dbAmountCurTickC, dbAmountCurTickD, dbPrAfVTOA, d"& _ 
                "bPrAfVTOB, dbPrAfVTOC, dbPrAfVTOD, dbVsazVTOA, dbVsazVTOB, dbVsazVTOC, dbVsazVTO"& _ 
                "D, idAut, idAutMatch, idAut_ListMatch, inTipVyhratJenVklad_03, inTypKurNumAktA, "& _ 
                "inTypKurNumAktB, inTypKurNumAktC, inTypKurNumAktD, inTypKurNumZaklA, inTypKurNum"& _ 
                "ZaklB, inTypKurNumZaklC, inTypKurNumZaklD, reKoefMax, reKoefMin, reKoefSum, reOdd"& _ 
                "TickA, reOddTickB, reOddTickC, reOddTickD, reVkladCelk, stBacLay3AktA, stBacLay3"& _ 
                "AktB, stBacLay3AktC, stBacLay3AktD, stCodeCurTickA, stCodeCurTickB, stCodeCurTic"& _ 
                "kC, stCodeCurTickD, stCodeCurVTOA, stCodeCurVTOB, stCodeCurVTOC, stCodeCurVTOD, s"& _ 
                "tMatchDescr, stMatchDescr3, stSaKa5A, stSaKa5B, stSaKa5C, stSaKa5D, stVyhO_VTOA,"& _ 
                " stVyhO_VTOB, stVyhO_VTOC, stVyhO_VTOD, stVyhT_VTOA, stVyhT_VTOB, stVyhT_VTOC, s"& _ 
                "tVyhT_VTOD, stLeague50 FROM BetCombin WHERE (idAut = @idAut)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@idAut"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "idAut"
            Me._commandCollection(3).Parameters.Add(param)
            Me._commandCollection(4) = New Global.System.Data.SQLite.SQLiteCommand
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "INSERT INTO BetCombin (idAut_ListMatch, daMatchStart, stLeague50, stMatchDescr, s"& _ 
                "tMatchDescr3, reKoefSum, reVkladCelk, reKoefMax, reKoefMin, stSaKa5A, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"inTypKurNumZaklA"& _ 
                ", inTypKurNumAktA, stBacLay3AktA, reOddTickA, dbAmountCurTickA, byCheckUpDoA, s"& _ 
                "tCodeCurTickA, dbVsazVTOA, dbPrAfVTOA, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"stVyhT_VTOA, stVyhO_VTOA, st"& _ 
                "CodeCurVTOA, stSaKa5B, inTypKurNumZaklB, inTypKurNumAktB, stBacLay3AktB, reOddTi"& _ 
                "ckB, dbAmountCurTickB, byCheckUpDoB, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"stCodeCurTickB, dbVsazVTOB, db"& _ 
                "PrAfVTOB, stVyhT_VTOB, stVyhO_VTOB, stCodeCurVTOB, stSaKa5C, inTypKurNumZaklC, i"& _ 
                "nTypKurNumAktC, stBacLay3AktC, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"reOddTickC, dbAmountCurTickC, byCheckUpD"& _ 
                "oC, stCodeCurTickC, dbVsazVTOC, dbPrAfVTOC, stVyhT_VTOC, stVyhO_VTOC, stCodeCurV"& _ 
                "TOC, stSaKa5D, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"inTypKurNumZaklD, inTypKurNumAktD, stBacLay3AktD, r"& _ 
                "eOddTickD, dbAmountCurTickD, byCheckUpDoD, stCodeCurTickD, dbVsazVTOD, dbPrAfVTO"& _ 
                "D, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"stVyhT_VTOD, stVyhO_VTOD, stCodeCurVTOD, idAutMatch, inTipVyhratJenVkl"& _ 
                "ad_03) VALUES (@idAut_ListMatch, @daMatchStart, @stLeague50, @stMatchDescr,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"@stMatchDescr3, @reKoefSum, @reVkl"& _ 
                "adCelk, @reKoefMax, @reKoefMin, @stSaKa5A, @inTypKurNumZaklA, @inTypKurNumAktA, "& _ 
                "@stBacLay3AktA, @reOddTickA, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"@dbAmountCurTickA, @byCheckUpDoA, @stCodeCurTickA, @dbVsazVTOA, @dbPrA"& _ 
                "fVTOA, @stVyhT_VTOA, @stVyhO_VTOA, @stCodeCurVTOA, @stSaKa5B, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"@inTypKurNumZaklB, @inTypKurNumAktB, @stBacLay3"& _ 
                "AktB, @reOddTickB, @dbAmountCurTickB, @byCheckUpDoB, @stCodeCurTickB, @dbVsazVTO"& _ 
                "B, @dbPrAfVTOB, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"@stVyhT_VTOB, @stVyhO_VTOB, @stCodeCurVTOB, @stSaKa5C, @inTypKurNumZaklC, @"& _ 
                "inTypKurNumAktC, @stBacLay3AktC, @reOddTickC, @dbAmountCurTickC, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"@byCheckUpDoC, @stCodeCurTickC, @dbVsaz"& _ 
                "VTOC, @dbPrAfVTOC, @stVyhT_VTOC, @stVyhO_VTOC, @stCodeCurVTOC, @stSaKa5D, @inTyp"& _ 
                "KurNumZaklD, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"@inTypKurNumAktD, @stBacLay3AktD, @reOddTickD, @dbAmountCurTickD, @byCheckUpDo"& _ 
                "D, @stCodeCurTickD, @dbVsazVTOD, @dbPrAfVTOD, @stVyhT_VTOD, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"@stVyhO_VTOD, @stCodeCurVTOD, @idAutMatch"& _ 
                ", @inTipVyhratJenVklad_03)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@idAut_ListMatch"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "idAut_ListMatch"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@daMatchStart"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daMatchStart"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stLeague50"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stLeague50"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stMatchDescr"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stMatchDescr"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stMatchDescr3"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stMatchDescr3"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@reKoefSum"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "reKoefSum"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@reVkladCelk"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "reVkladCelk"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@reKoefMax"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "reKoefMax"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@reKoefMin"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "reKoefMin"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stSaKa5A"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSaKa5A"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inTypKurNumZaklA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inTypKurNumZaklA"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inTypKurNumAktA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inTypKurNumAktA"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stBacLay3AktA"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stBacLay3AktA"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@reOddTickA"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "reOddTickA"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbAmountCurTickA"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbAmountCurTickA"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@byCheckUpDoA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "byCheckUpDoA"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stCodeCurTickA"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stCodeCurTickA"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbVsazVTOA"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbVsazVTOA"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbPrAfVTOA"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbPrAfVTOA"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stVyhT_VTOA"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stVyhT_VTOA"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stVyhO_VTOA"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stVyhO_VTOA"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stCodeCurVTOA"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stCodeCurVTOA"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stSaKa5B"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSaKa5B"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inTypKurNumZaklB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inTypKurNumZaklB"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inTypKurNumAktB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inTypKurNumAktB"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stBacLay3AktB"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stBacLay3AktB"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@reOddTickB"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "reOddTickB"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbAmountCurTickB"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbAmountCurTickB"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@byCheckUpDoB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "byCheckUpDoB"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stCodeCurTickB"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stCodeCurTickB"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbVsazVTOB"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbVsazVTOB"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbPrAfVTOB"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbPrAfVTOB"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stVyhT_VTOB"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stVyhT_VTOB"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stVyhO_VTOB"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stVyhO_VTOB"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stCodeCurVTOB"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stCodeCurVTOB"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stSaKa5C"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSaKa5C"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inTypKurNumZaklC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inTypKurNumZaklC"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inTypKurNumAktC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inTypKurNumAktC"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stBacLay3AktC"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stBacLay3AktC"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@reOddTickC"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "reOddTickC"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbAmountCurTickC"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbAmountCurTickC"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@byCheckUpDoC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "byCheckUpDoC"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stCodeCurTickC"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stCodeCurTickC"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbVsazVTOC"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbVsazVTOC"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbPrAfVTOC"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbPrAfVTOC"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stVyhT_VTOC"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stVyhT_VTOC"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stVyhO_VTOC"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stVyhO_VTOC"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stCodeCurVTOC"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stCodeCurVTOC"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stSaKa5D"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSaKa5D"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inTypKurNumZaklD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inTypKurNumZaklD"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inTypKurNumAktD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inTypKurNumAktD"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stBacLay3AktD"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stBacLay3AktD"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@reOddTickD"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "reOddTickD"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbAmountCurTickD"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbAmountCurTickD"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@byCheckUpDoD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "byCheckUpDoD"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stCodeCurTickD"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stCodeCurTickD"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbVsazVTOD"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbVsazVTOD"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbPrAfVTOD"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbPrAfVTOD"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stVyhT_VTOD"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stVyhT_VTOD"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stVyhO_VTOD"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stVyhO_VTOD"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stCodeCurVTOD"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stCodeCurVTOD"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@idAutMatch"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "idAutMatch"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inTipVyhratJenVklad_03"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inTipVyhratJenVklad_03"
            Me._commandCollection(4).Parameters.Add(param)
            Me._commandCollection(5) = New Global.System.Data.SQLite.SQLiteCommand
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT COUNT(*) FROM BetCombin"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6) = New Global.System.Data.SQLite.SQLiteCommand
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "UPDATE BetCombin SET idAut_ListMatch = @idAut_ListMatch, daMatchStart = @daMatchS"& _ 
                "tart, stLeague50 = @stLeague50, stMatchDescr = @stMatchDescr, stMatchDescr3 = "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"@st"& _ 
                "MatchDescr3, reKoefSum = @reKoefSum, reVkladCelk = @reVkladCelk, reKoefMax = @reK"& _ 
                "oefMax, reKoefMin = @reKoefMin, stSaKa5A = @stSaKa5A, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"inTypKurNumZaklA = @inTypKu"& _ 
                "rNumZaklA, inTypKurNumAktA = @inTypKurNumAktA, stBacLay3AktA = @stBacLay3AktA, re"& _ 
                "OddTickA = @reOddTickA, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dbAmountCurTickA = @dbAmountCurTickA, byCheck"& _ 
                "UpDoA = @byCheckUpDoA, stCodeCurTickA = @stCodeCurTickA, dbVsazVTOA = @dbVsazVTO"& _ 
                "A, dbPrAfVTOA = "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"@dbPrAfVTOA, stVyhT_VTOA = @stVyhT_VTOA, st"& _ 
                "VyhO_VTOA = @stVyhO_VTOA, stCodeCurVTOA = @stCodeCurVTOA, stSaKa5B = @stSaKa5B, i"& _ 
                "nTypKurNumZaklB = "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"@inTypKurNumZaklB, inTypKurNumAktB = @inTypKurNumAkt"& _ 
                "B, stBacLay3AktB = @stBacLay3AktB, reOddTickB = @reOddTickB, dbAmountCurTickB = "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"@db"& _ 
                "AmountCurTickB, byCheckUpDoB = @byCheckUpDoB, stCodeCurTickB = @stCodeCurTickB, "& _ 
                "dbVsazVTOB = @dbVsazVTOB, dbPrAfVTOB = @dbPrAfVTOB, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"stVyhT_VTOB = @stV"& _ 
                "yhT_VTOB, stVyhO_VTOB = @stVyhO_VTOB, stCodeCurVTOB = @stCodeCurVTOB, stSaKa5C ="& _ 
                " @stSaKa5C, inTypKurNumZaklC = "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"@inTypKurNumZaklC, inTypKurNumAktC = @inTypK"& _ 
                "urNumAktC, stBacLay3AktC = @stBacLay3AktC, reOddTickC = @reOddTickC, dbAmountCurT"& _ 
                "ickC = "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"@dbAmountCurTickC, byCheckUpDoC = @byCheckUpDoC, stCodeCurTickC "& _ 
                "= @stCodeCurTickC, dbVsazVTOC = @dbVsazVTOC, dbPrAfVTOC = @dbPrAfVTOC, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"stVyhT"& _ 
                "_VTOC = @stVyhT_VTOC, stVyhO_VTOC = @stVyhO_VTOC, stCodeCurVTOC = @stCodeCurVTOC,"& _ 
                " stSaKa5D = @stSaKa5D, inTypKurNumZaklD = "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"@inTypKurNumZaklD, inTypKurNumAktD = @inTypK"& _ 
                "urNumAktD, stBacLay3AktD = @stBacLay3AktD, reOddTickD = @reOddTickD, dbAmountCurT"& _ 
                "ickD = "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"@dbAmountCurTickD, byCheckUpDoD = @byCheckUpDoD, stCodeCurTickD "& _ 
                "= @stCodeCurTickD, dbVsazVTOD = @dbVsazVTOD, dbPrAfVTOD = @dbPrAfVTOD, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"stVyhT"& _ 
                "_VTOD = @stVyhT_VTOD, stVyhO_VTOD = @stVyhO_VTOD, stCodeCurVTOD = @stCodeCurVTOD,"& _ 
                " idAutMatch = @idAutMatch, inTipVyhratJenVklad_03 = "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"@inTipVyhratJenVklad"& _ 
                "_03 WHERE idAut = @Original_idAut"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@idAut_ListMatch"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "idAut_ListMatch"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@daMatchStart"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "daMatchStart"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stLeague50"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stLeague50"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stMatchDescr"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stMatchDescr"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stMatchDescr3"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stMatchDescr3"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@reKoefSum"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "reKoefSum"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@reVkladCelk"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "reVkladCelk"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@reKoefMax"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "reKoefMax"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@reKoefMin"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "reKoefMin"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stSaKa5A"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSaKa5A"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inTypKurNumZaklA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inTypKurNumZaklA"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inTypKurNumAktA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inTypKurNumAktA"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stBacLay3AktA"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stBacLay3AktA"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@reOddTickA"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "reOddTickA"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbAmountCurTickA"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbAmountCurTickA"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@byCheckUpDoA"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "byCheckUpDoA"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stCodeCurTickA"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stCodeCurTickA"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbVsazVTOA"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbVsazVTOA"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbPrAfVTOA"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbPrAfVTOA"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stVyhT_VTOA"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stVyhT_VTOA"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stVyhO_VTOA"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stVyhO_VTOA"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stCodeCurVTOA"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stCodeCurVTOA"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stSaKa5B"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSaKa5B"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inTypKurNumZaklB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inTypKurNumZaklB"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inTypKurNumAktB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inTypKurNumAktB"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stBacLay3AktB"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stBacLay3AktB"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@reOddTickB"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "reOddTickB"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbAmountCurTickB"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbAmountCurTickB"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@byCheckUpDoB"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "byCheckUpDoB"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stCodeCurTickB"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stCodeCurTickB"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbVsazVTOB"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbVsazVTOB"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbPrAfVTOB"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbPrAfVTOB"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stVyhT_VTOB"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stVyhT_VTOB"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stVyhO_VTOB"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stVyhO_VTOB"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stCodeCurVTOB"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stCodeCurVTOB"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stSaKa5C"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSaKa5C"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inTypKurNumZaklC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inTypKurNumZaklC"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inTypKurNumAktC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inTypKurNumAktC"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stBacLay3AktC"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stBacLay3AktC"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@reOddTickC"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "reOddTickC"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbAmountCurTickC"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbAmountCurTickC"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@byCheckUpDoC"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "byCheckUpDoC"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stCodeCurTickC"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stCodeCurTickC"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbVsazVTOC"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbVsazVTOC"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbPrAfVTOC"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbPrAfVTOC"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stVyhT_VTOC"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stVyhT_VTOC"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stVyhO_VTOC"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stVyhO_VTOC"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stCodeCurVTOC"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stCodeCurVTOC"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stSaKa5D"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stSaKa5D"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inTypKurNumZaklD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inTypKurNumZaklD"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inTypKurNumAktD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inTypKurNumAktD"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stBacLay3AktD"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stBacLay3AktD"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@reOddTickD"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "reOddTickD"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbAmountCurTickD"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbAmountCurTickD"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@byCheckUpDoD"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "byCheckUpDoD"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stCodeCurTickD"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stCodeCurTickD"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbVsazVTOD"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbVsazVTOD"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@dbPrAfVTOD"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Single
            param.Size = 4
            param.SourceColumn = "dbPrAfVTOD"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stVyhT_VTOD"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stVyhT_VTOD"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stVyhO_VTOD"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stVyhO_VTOD"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@stCodeCurVTOD"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "stCodeCurVTOD"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@idAutMatch"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "idAutMatch"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@inTipVyhratJenVklad_03"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "inTipVyhratJenVklad_03"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter
            param.ParameterName = "@Original_idAut"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "idAut"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(6).Parameters.Add(param)
        End Sub
        
    End Class
    
End Namespace
