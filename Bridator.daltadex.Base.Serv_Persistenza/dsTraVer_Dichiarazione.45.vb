' Typed access to the columns of F24_088 rows, plus construction settings for the F24_100 table,
' within a partial dataset built on framework base classes. Each row getter reads the raw cell
' through the row indexer and passes it, with the column name, to a base helper picked by the
' property's type: GetFieldString, GetFieldInt, GetFieldDec or GetFieldShort. Every setter goes
' through the same SetField helper whatever the type. Reaching the parent F24_001 row relies on a
' relation named F24_001F24_088 in the table's ParentRelations. Both F24_100 constructors set the
' same database name, year, schema, update order and namespace on the base table.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Class dsTraVer_Dichiarazione
    Inherits DataSetBase
    
    
    Partial Public Class _F24_088Row
        Inherits DataRowBase
        
        Public Property BarCod8() As String
            Get
                ' Every accessor here follows the same pattern: the current value from Me(column)
                ' and that column's name go to the typed helper, so conversion of the stored value
                ' is left to the base class.
                Return GetFieldString(Me(Me.dtF24_088.BarCod8Column), Me.dtF24_088.BarCod8Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_088.BarCod8Column), value, Me.dtF24_088.BarCod8Column.ColumnName)
            End Set
        End Property
        
        Public Property BarCod9() As String
            Get
                Return GetFieldString(Me(Me.dtF24_088.BarCod9Column), Me.dtF24_088.BarCod9Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_088.BarCod9Column), value, Me.dtF24_088.BarCod9Column.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(Me.dtF24_088.Sys_NumArcColumn), Me.dtF24_088.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_088.Sys_NumArcColumn), value, Me.dtF24_088.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Storico() As String
            Get
                Return GetFieldString(Me(Me.dtF24_088.Sys_StoricoColumn), Me.dtF24_088.Sys_StoricoColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_088.Sys_StoricoColumn), value, Me.dtF24_088.Sys_StoricoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(Me.dtF24_088.Sys_IdentityColumn), Me.dtF24_088.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_088.Sys_IdentityColumn), value, Me.dtF24_088.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(Me.dtF24_088.Sys_NumDicColumn), Me.dtF24_088.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_088.Sys_NumDicColumn), value, Me.dtF24_088.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property AER_DatScaricamento() As String
            Get
                Return GetFieldString(Me(Me.dtF24_088.AER_DatScaricamentoColumn), Me.dtF24_088.AER_DatScaricamentoColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_088.AER_DatScaricamentoColumn), value, Me.dtF24_088.AER_DatScaricamentoColumn.ColumnName)
            End Set
        End Property
        
        Public Property AER_TotRuoli() As Decimal
            Get
                ' This getter always passes False as the third argument to GetFieldDec; callers
                ' that need True must use the AER_TotRuoli(bolNegative) overload.
                Return GetFieldDec(Me(Me.dtF24_088.AER_TotRuoliColumn), Me.dtF24_088.AER_TotRuoliColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dtF24_088.AER_TotRuoliColumn), value, Me.dtF24_088.AER_TotRuoliColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload has no setter, so assignments go through the parameterless AER_TotRuoli;
        ''' it differs from that property only in the flag it forwards.
        ''' </summary>
        Public ReadOnly Property AER_TotRuoli(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dtF24_088.AER_TotRuoliColumn), Me.dtF24_088.AER_TotRuoliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ProRit770() As Short
            Get
                Return GetFieldShort(Me(Me.dtF24_088.ProRit770Column), Me.dtF24_088.ProRit770Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtF24_088.ProRit770Column), value, Me.dtF24_088.ProRit770Column.ColumnName)
            End Set
        End Property
        
        Public Property _F24_001RowParent() As _F24_001Row
            Get
                ' GetParentRow returns Nothing when the row's key values match no parent row, and
                ' CType of Nothing gives Nothing, so callers must check the result before using
                ' it.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("F24_001F24_088")),_F24_001Row)
            End Get
            Set
                ' SetParentRow copies the parent's key values into this row's child columns of the
                ' F24_001F24_088 relation, which is how the link is stored.
                SetParentRow(value, Me.Table.ParentRelations("F24_001F24_088"))
            End Set
        End Property
        
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _F24_100DataTable
        Inherits DataTableBase
        Implements IEnumerable
        
        Friend Sub New()
            MyBase.New("F24_100")
            ' InitClass runs before the settings below, and only in this constructor.
            Me.InitClass
            Me.NomeDatabase = "BNSTUDIO"
            Me.YearForDbUnico = "0000"
            Me.Schema = ""
            ' Both constructors set the update order to 7, so a change here must be made in both.
            Me.OrdineAggiornamento = 7
            Me.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(ByVal table As DataTable)
            ' Only the source table's name is passed to the base constructor, and InitClass is not
            ' called; the settings below repeat those of the parameterless constructor.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO"
            Me.YearForDbUnico = "0000"
            Me.Schema = ""
            Me.OrdineAggiornamento = 7
            Me.ProgramNs = "daltadex"
        End Sub
        
    End Class
    
End Class
