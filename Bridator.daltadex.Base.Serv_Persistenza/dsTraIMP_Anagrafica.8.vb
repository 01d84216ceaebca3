' Adds typed String accessors for the checklist and timestamp columns of the IMP_088 table to the
' _IMP_088Row row class, which is nested in the dsTraIMP_Anagrafica dataset. Every accessor works
' the same way: it finds its column through the row's dtIMP_088 member, then hands the cell and
' the column's name to the DataRowBase helpers GetFieldString or SetField. The columns fall into
' groups, one per checklist item, each with Yes, No and UnNec columns, and most groups are
' followed by a date column and a time column. No accessor keeps state of its own, and the setters
' do not depend on each other, so they can be called in any order.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Anagrafica
    Inherits DataSetBase

    Partial Public Class _IMP_088Row
        Inherits DataRowBase
        ''' <summary>
        ''' The DebCreV item has only its Yes, No and UnNec columns, with no date and time pair
        ''' after it. Each setter writes only its own column, so any rule that exactly one of the
        ''' three is filled in must be kept by the caller.
        ''' </summary>
        Public Property ChkLst_DebCreVYes() As String
            Get
                ' The getter passes both the current cell value, read through the DataRow indexer,
                ' and the column name. The result therefore comes from GetFieldString in
                ' DataRowBase, and that helper decides what a null or DBNull cell becomes. The
                ' name is read from the column object at each call, so renaming the column in the
                ' table carries through here.
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_DebCreVYesColumn), Me.dtIMP_088.ChkLst_DebCreVYesColumn.ColumnName)
            End Get
            Set
                ' The setter passes the current cell, the new value and the column name to
                ' SetField, and does nothing else with the value. Any conversion, change tracking
                ' or validation happens inside that shared helper, not in this property.
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_DebCreVYesColumn), value, Me.dtIMP_088.ChkLst_DebCreVYesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_DebCreVNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_DebCreVNoColumn), Me.dtIMP_088.ChkLst_DebCreVNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_DebCreVNoColumn), value, Me.dtIMP_088.ChkLst_DebCreVNoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_DebCreVUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_DebCreVUnNecColumn), Me.dtIMP_088.ChkLst_DebCreVUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_DebCreVUnNecColumn), value, Me.dtIMP_088.ChkLst_DebCreVUnNecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The VerQuaV item, like DebCreV, has three flag columns and no timestamp columns
        ''' following it.
        ''' </summary>
        Public Property ChkLst_VerQuaVYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_VerQuaVYesColumn), Me.dtIMP_088.ChkLst_VerQuaVYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_VerQuaVYesColumn), value, Me.dtIMP_088.ChkLst_VerQuaVYesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_VerQuaVNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_VerQuaVNoColumn), Me.dtIMP_088.ChkLst_VerQuaVNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_VerQuaVNoColumn), value, Me.dtIMP_088.ChkLst_VerQuaVNoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_VerQuaVUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_VerQuaVUnNecColumn), Me.dtIMP_088.ChkLst_VerQuaVUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_VerQuaVUnNecColumn), value, Me.dtIMP_088.ChkLst_VerQuaVUnNecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Conv item is the first whose flags are followed by a date and time pair, DatVarConv
        ''' and OraVarConv.
        ''' </summary>
        Public Property ChkLst_ConvYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_ConvYesColumn), Me.dtIMP_088.ChkLst_ConvYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_ConvYesColumn), value, Me.dtIMP_088.ChkLst_ConvYesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_ConvNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_ConvNoColumn), Me.dtIMP_088.ChkLst_ConvNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_ConvNoColumn), value, Me.dtIMP_088.ChkLst_ConvNoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_ConvUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_ConvUnNecColumn), Me.dtIMP_088.ChkLst_ConvUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_ConvUnNecColumn), value, Me.dtIMP_088.ChkLst_ConvUnNecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The date is stored and returned as a String, and nothing here parses it. Its format is
        ''' whatever the caller writes, and sorting or comparing the values works on text, not on
        ''' dates.
        ''' </summary>
        Public Property DatVarConv() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.DatVarConvColumn), Me.dtIMP_088.DatVarConvColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.DatVarConvColumn), value, Me.dtIMP_088.DatVarConvColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The time is kept in a separate String column from DatVarConv. A full moment can only be
        ''' rebuilt by reading both properties and joining them in the caller.
        ''' </summary>
        Public Property OraVarConv() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.OraVarConvColumn), Me.dtIMP_088.OraVarConvColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.OraVarConvColumn), value, Me.dtIMP_088.OraVarConvColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Anag item's three flags are followed by the DatVarOmn and OraVarOmn pair. That pair
        ''' is named differently from the item, so any code that matches columns by name needs this
        ''' pairing listed by hand.
        ''' </summary>
        Public Property ChkLst_AnagYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_AnagYesColumn), Me.dtIMP_088.ChkLst_AnagYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_AnagYesColumn), value, Me.dtIMP_088.ChkLst_AnagYesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_AnagNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_AnagNoColumn), Me.dtIMP_088.ChkLst_AnagNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_AnagNoColumn), value, Me.dtIMP_088.ChkLst_AnagNoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_AnagUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_AnagUnNecColumn), Me.dtIMP_088.ChkLst_AnagUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_AnagUnNecColumn), value, Me.dtIMP_088.ChkLst_AnagUnNecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The date and time work the same way as DatVarConv and OraVarConv: plain String columns
        ''' that are passed through the base helpers unchanged.
        ''' </summary>
        Public Property DatVarOmn() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.DatVarOmnColumn), Me.dtIMP_088.DatVarOmnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.DatVarOmnColumn), value, Me.dtIMP_088.DatVarOmnColumn.ColumnName)
            End Set
        End Property
        Public Property OraVarOmn() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.OraVarOmnColumn), Me.dtIMP_088.OraVarOmnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.OraVarOmnColumn), value, Me.dtIMP_088.OraVarOmnColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' From TraVer on, the date and time columns that follow a group use a Var_ prefix with
        ''' Data and Ora. Here they take the suffix F24 rather than the item's own name.
        ''' </summary>
        Public Property ChkLst_TraVerYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_TraVerYesColumn), Me.dtIMP_088.ChkLst_TraVerYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_TraVerYesColumn), value, Me.dtIMP_088.ChkLst_TraVerYesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_TraVerNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_TraVerNoColumn), Me.dtIMP_088.ChkLst_TraVerNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_TraVerNoColumn), value, Me.dtIMP_088.ChkLst_TraVerNoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_TraVerUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_TraVerUnNecColumn), Me.dtIMP_088.ChkLst_TraVerUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_TraVerUnNecColumn), value, Me.dtIMP_088.ChkLst_TraVerUnNecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Var_DataF24 and Var_OraF24 follow the TraVer flags. Like the other timestamp columns,
        ''' they are written by separate setters, so setting one leaves the other unchanged.
        ''' </summary>
        Public Property Var_DataF24() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.Var_DataF24Column), Me.dtIMP_088.Var_DataF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.Var_DataF24Column), value, Me.dtIMP_088.Var_DataF24Column.ColumnName)
            End Set
        End Property
        Public Property Var_OraF24() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.Var_OraF24Column), Me.dtIMP_088.Var_OraF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.Var_OraF24Column), value, Me.dtIMP_088.Var_OraF24Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The TraCont group is followed by Var_DataContab and Var_OraContab. Taken in order, the
        ''' row's accessors go through eight checklist items in all, and five of them carry a date
        ''' and time pair.
        ''' </summary>
        Public Property ChkLst_TraContYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_TraContYesColumn), Me.dtIMP_088.ChkLst_TraContYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_TraContYesColumn), value, Me.dtIMP_088.ChkLst_TraContYesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_TraContNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_TraContNoColumn), Me.dtIMP_088.ChkLst_TraContNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_TraContNoColumn), value, Me.dtIMP_088.ChkLst_TraContNoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_TraContUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_TraContUnNecColumn), Me.dtIMP_088.ChkLst_TraContUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_TraContUnNecColumn), value, Me.dtIMP_088.ChkLst_TraContUnNecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' With Option Strict Off, assigning a Date or a number to this String property compiles
        ''' and is converted implicitly before SetField sees it. The text that is stored then
        ''' depends on the culture of the running thread.
        ''' </summary>
        Public Property Var_DataContab() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.Var_DataContabColumn), Me.dtIMP_088.Var_DataContabColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.Var_DataContabColumn), value, Me.dtIMP_088.Var_DataContabColumn.ColumnName)
            End Set
        End Property
        Public Property Var_OraContab() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.Var_OraContabColumn), Me.dtIMP_088.Var_OraContabColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.Var_OraContabColumn), value, Me.dtIMP_088.Var_OraContabColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The TraPaghe flags follow the same three-column pattern. Each column can be set on its
        ''' own, so writing Yes does not clear an earlier No or UnNec value.
        ''' </summary>
        Public Property ChkLst_TraPagheYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_TraPagheYesColumn), Me.dtIMP_088.ChkLst_TraPagheYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_TraPagheYesColumn), value, Me.dtIMP_088.ChkLst_TraPagheYesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_TraPagheNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_TraPagheNoColumn), Me.dtIMP_088.ChkLst_TraPagheNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_TraPagheNoColumn), value, Me.dtIMP_088.ChkLst_TraPagheNoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_TraPagheUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_TraPagheUnNecColumn), Me.dtIMP_088.ChkLst_TraPagheUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_TraPagheUnNecColumn), value, Me.dtIMP_088.ChkLst_TraPagheUnNecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Var_DataPaghe and Var_OraPaghe are the last date and time pair in the row, and they
        ''' belong to the TraPaghe item just above.
        ''' </summary>
        Public Property Var_DataPaghe() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.Var_DataPagheColumn), Me.dtIMP_088.Var_DataPagheColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.Var_DataPagheColumn), value, Me.dtIMP_088.Var_DataPagheColumn.ColumnName)
            End Set
        End Property
        Public Property Var_OraPaghe() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.Var_OraPagheColumn), Me.dtIMP_088.Var_OraPagheColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.Var_OraPagheColumn), value, Me.dtIMP_088.Var_OraPagheColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' TraUni is the last checklist item, and like DebCreV and VerQuaV it has no date and time
        ''' columns after it.
        ''' </summary>
        Public Property ChkLst_TraUniYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_TraUniYesColumn), Me.dtIMP_088.ChkLst_TraUniYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_TraUniYesColumn), value, Me.dtIMP_088.ChkLst_TraUniYesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_TraUniNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_TraUniNoColumn), Me.dtIMP_088.ChkLst_TraUniNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_TraUniNoColumn), value, Me.dtIMP_088.ChkLst_TraUniNoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Adding a new column to this row means adding the column to dtIMP_088 and copying this
        ''' accessor pattern. The column member name and the property name must both match, because
        ''' the getter and setter use the column object for the cell and for its name.
        ''' </summary>
        Public Property ChkLst_TraUniUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.ChkLst_TraUniUnNecColumn), Me.dtIMP_088.ChkLst_TraUniUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIMP_088.ChkLst_TraUniUnNecColumn), value, Me.dtIMP_088.ChkLst_TraUniUnNecColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
