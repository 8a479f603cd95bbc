Option Strict Off
Option Explicit On

Namespace ZalteVikSQLiDataSetTableAdapters

    '''<summary>
    '''Holds the table adapters of the ZalteVikSQLiDataSet that a form's designer hands to it. The forms only
    '''set these properties (no form calls UpdateAll), so the manager keeps them and nothing more.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        '''<summary>Update order option</summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        <Global.System.ComponentModel.Browsable(False)> _
        Public Property Connection As Global.System.Data.IDbConnection

        Public Property _VerTableAdapter As _VerTableAdapter
        Public Property _WorGoa3TableAdapter As _WorGoa3TableAdapter
        Public Property _WorHan1TableAdapter As _WorHan1TableAdapter
        Public Property _WorKon0TableAdapter As _WorKon0TableAdapter
        Public Property _WorSco2TableAdapter As _WorSco2TableAdapter
        Public Property BetCombinTableAdapter As BetCombinTableAdapter
        Public Property BookExchOtherTableAdapter As BookExchOtherTableAdapter
        Public Property BookTableAdapter As BookTableAdapter
        Public Property CurrTableAdapter As CurrTableAdapter
        Public Property ExchTableAdapter As ExchTableAdapter
        Public Property KombTypSazTableAdapter As KombTypSazTableAdapter
        Public Property ListMatchTableAdapter As ListMatchTableAdapter
        Public Property ListOddsTableAdapter As ListOddsTableAdapter
        Public Property OddsExchTableAdapter As OddsExchTableAdapter
        Public Property SureBetsAbookTableAdapter As SureBetsAbookTableAdapter
        Public Property SureBetsBbookTableAdapter As SureBetsBbookTableAdapter
        Public Property SureBetsBTableAdapter As SureBetsBTableAdapter
        Public Property SureBetsCTableAdapter As SureBetsCTableAdapter
        Public Property SureBetsDTableAdapter As SureBetsDTableAdapter
        Public Property ValuBets1BookTableAdapter As ValuBets1BookTableAdapter
    End Class

End Namespace
