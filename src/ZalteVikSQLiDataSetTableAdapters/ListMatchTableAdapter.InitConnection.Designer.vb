Namespace ZalteVikSQLiDataSetTableAdapters
    
    Partial Public Class ListMatchTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = "data source=D:\ZalteVik\ZalteVik\_DATA\ZalteVik.DB"
        End Sub
        
    End Class
    
End Namespace
