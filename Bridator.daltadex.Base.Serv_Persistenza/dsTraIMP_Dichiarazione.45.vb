' Exposes the cells of one row of the dtIMP_088 table as String properties, so callers can write
' row.ChkLst_ConvYes instead of indexing the row by column. Every property follows one pattern:
' the getter passes the row's current cell value and the column's name to GetFieldString from
' DataRowBase. The setter passes the current cell value, the new value and the column name to
' SetField(Of String). All column objects are reached through the dtIMP_088 member, so that table
' reference must be available before any property is used. The class keeps no state of its own;
' every read and write goes through the underlying DataRow storage.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IMP_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' This starts a run of three String properties with the suffixes Yes, No and UnNec. The
        ''' same triple recurs for the VerQuaV, Conv, Anag, TraVer, TraCont, TraPaghe and TraUni
        ''' prefixes. Nothing here links the three: setting one leaves the other two as they were.
        ''' Any rule about how many of them may hold a value has to be kept by the caller or by code
        ''' outside this class.
        ''' </summary>
        Public Property ChkLst_DebCreVYes() As String
            Get
                ' Me(column) is the DataRow indexer taking a DataColumn, and it reads the current
                ' version of the cell. On a deleted row that read throws before GetFieldString is
                ' reached. The raw object and the column's name are handed over together, so how
                ' DBNull or a non-string value becomes a String is decided inside GetFieldString,
                ' not here.
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_DebCreVYesColumn), Me.dtIMP_088.ChkLst_DebCreVYesColumn.ColumnName)
            End Get
            Set
                ' The setter reads the cell through Me(column) before the assignment and hands
                ' SetField both that old value and the new one. Because of that read, assigning to
                ' a property of a deleted row throws just as reading it does. Example:
                ' row.ChkLst_DebCreVYes = "X" calls SetField(Of String)(old cell value, "X",
                ' ChkLst_DebCreVYesColumn.ColumnName).
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_DebCreVYesColumn), value, Me.dtIMP_088.ChkLst_DebCreVYesColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same shape as ChkLst_DebCreVYes, on its own column. When copying one of these blocks to
        ''' add a field, all three column references in it must be changed together. If one is
        ''' missed, the property reads one column and writes another, or reports the wrong name.
        ''' </summary>
        Public Property ChkLst_DebCreVNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_DebCreVNoColumn), Me.dtIMP_088.ChkLst_DebCreVNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_DebCreVNoColumn), value, Me.dtIMP_088.ChkLst_DebCreVNoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Completes the DebCreV triple; its getter and setter touch only the UnNec column.
        ''' </summary>
        Public Property ChkLst_DebCreVUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_DebCreVUnNecColumn), Me.dtIMP_088.ChkLst_DebCreVUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_DebCreVUnNecColumn), value, Me.dtIMP_088.ChkLst_DebCreVUnNecColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Second triple, VerQuaV, built exactly like the DebCreV triple above. Each property
        ''' resolves its column through dtIMP_088 on every access rather than caching it.
        ''' </summary>
        Public Property ChkLst_VerQuaVYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_VerQuaVYesColumn), Me.dtIMP_088.ChkLst_VerQuaVYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_VerQuaVYesColumn), value, Me.dtIMP_088.ChkLst_VerQuaVYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_VerQuaVNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_VerQuaVNoColumn), Me.dtIMP_088.ChkLst_VerQuaVNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_VerQuaVNoColumn), value, Me.dtIMP_088.ChkLst_VerQuaVNoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Like every property in this class, this one has no null or empty check of its own.
        ''' Whatever the caller assigns, including Nothing, is passed straight to SetField.
        ''' </summary>
        Public Property ChkLst_VerQuaVUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_VerQuaVUnNecColumn), Me.dtIMP_088.ChkLst_VerQuaVUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_VerQuaVUnNecColumn), value, Me.dtIMP_088.ChkLst_VerQuaVUnNecColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Conv triple. It is followed by DatVarConv and OraVarConv, so the Conv group spans five
        ''' columns, while the DebCreV and VerQuaV groups have no such pair.
        ''' </summary>
        Public Property ChkLst_ConvYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_ConvYesColumn), Me.dtIMP_088.ChkLst_ConvYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_ConvYesColumn), value, Me.dtIMP_088.ChkLst_ConvYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ConvNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_ConvNoColumn), Me.dtIMP_088.ChkLst_ConvNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_ConvNoColumn), value, Me.dtIMP_088.ChkLst_ConvNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ConvUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_ConvUnNecColumn), Me.dtIMP_088.ChkLst_ConvUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_ConvUnNecColumn), value, Me.dtIMP_088.ChkLst_ConvUnNecColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' DatVarConv and OraVarConv are typed String, not DateTime, so no parsing or validation of
        ''' their text happens in this class. The same holds for the later pairs
        ''' DatVarOmn/OraVarOmn, Var_DataF24/Var_OraF24, Var_DataContab/Var_OraContab and
        ''' Var_DataPaghe/Var_OraPaghe.
        ''' </summary>
        Public Property DatVarConv() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.DatVarConvColumn), Me.dtIMP_088.DatVarConvColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.DatVarConvColumn), value, Me.dtIMP_088.DatVarConvColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as a separate column from DatVarConv. Writing one of the pair never updates the
        ''' other, so a caller changing both must assign each.
        ''' </summary>
        Public Property OraVarConv() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.OraVarConvColumn), Me.dtIMP_088.OraVarConvColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.OraVarConvColumn), value, Me.dtIMP_088.OraVarConvColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Anag triple. Its companion pair is named DatVarOmn/OraVarOmn and does not repeat the
        ''' Anag prefix. Code matching properties to columns by prefix would not find the pair.
        ''' </summary>
        Public Property ChkLst_AnagYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_AnagYesColumn), Me.dtIMP_088.ChkLst_AnagYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_AnagYesColumn), value, Me.dtIMP_088.ChkLst_AnagYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AnagNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_AnagNoColumn), Me.dtIMP_088.ChkLst_AnagNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_AnagNoColumn), value, Me.dtIMP_088.ChkLst_AnagNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AnagUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_AnagUnNecColumn), Me.dtIMP_088.ChkLst_AnagUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_AnagUnNecColumn), value, Me.dtIMP_088.ChkLst_AnagUnNecColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Companion pair for the Anag triple. It is a String column like the rest and is read and
        ''' written through the same GetFieldString/SetField path.
        ''' </summary>
        Public Property DatVarOmn() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.DatVarOmnColumn), Me.dtIMP_088.DatVarOmnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.DatVarOmnColumn), value, Me.dtIMP_088.DatVarOmnColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarOmn() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.OraVarOmnColumn), Me.dtIMP_088.OraVarOmnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.OraVarOmnColumn), value, Me.dtIMP_088.OraVarOmnColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' TraVer triple. From here on, each triple is followed by a pair whose names start with
        ''' Var_ and use Data/Ora, unlike the DatVar/OraVar naming used earlier.
        ''' </summary>
        Public Property ChkLst_TraVerYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_TraVerYesColumn), Me.dtIMP_088.ChkLst_TraVerYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_TraVerYesColumn), value, Me.dtIMP_088.ChkLst_TraVerYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraVerNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_TraVerNoColumn), Me.dtIMP_088.ChkLst_TraVerNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_TraVerNoColumn), value, Me.dtIMP_088.ChkLst_TraVerNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraVerUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_TraVerUnNecColumn), Me.dtIMP_088.ChkLst_TraVerUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_TraVerUnNecColumn), value, Me.dtIMP_088.ChkLst_TraVerUnNecColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Var_DataF24 and Var_OraF24 follow the TraVer triple. They are two independent String
        ''' columns with no conversion between them.
        ''' </summary>
        Public Property Var_DataF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Var_DataF24Column), Me.dtIMP_088.Var_DataF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.Var_DataF24Column), value, Me.dtIMP_088.Var_DataF24Column.ColumnName)
            End Set
        End Property
        
        Public Property Var_OraF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Var_OraF24Column), Me.dtIMP_088.Var_OraF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.Var_OraF24Column), value, Me.dtIMP_088.Var_OraF24Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' TraCont triple, same pattern. The property names and the column member names match one
        ''' for one, but the name handed to GetFieldString and SetField is whatever ColumnName the
        ''' dtIMP_088 table defines, not the property name.
        ''' </summary>
        Public Property ChkLst_TraContYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_TraContYesColumn), Me.dtIMP_088.ChkLst_TraContYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_TraContYesColumn), value, Me.dtIMP_088.ChkLst_TraContYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraContNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_TraContNoColumn), Me.dtIMP_088.ChkLst_TraContNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_TraContNoColumn), value, Me.dtIMP_088.ChkLst_TraContNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraContUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_TraContUnNecColumn), Me.dtIMP_088.ChkLst_TraContUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_TraContUnNecColumn), value, Me.dtIMP_088.ChkLst_TraContUnNecColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Pair following the TraCont triple. Renaming the underlying column in the table changes
        ''' the name passed here without changing this property's name.
        ''' </summary>
        Public Property Var_DataContab() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Var_DataContabColumn), Me.dtIMP_088.Var_DataContabColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.Var_DataContabColumn), value, Me.dtIMP_088.Var_DataContabColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_OraContab() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Var_OraContabColumn), Me.dtIMP_088.Var_OraContabColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.Var_OraContabColumn), value, Me.dtIMP_088.Var_OraContabColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' TraPaghe triple, built like the others. Each access indexes the row by DataColumn
        ''' object, not by name string, so no name lookup happens for the value itself.
        ''' </summary>
        Public Property ChkLst_TraPagheYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_TraPagheYesColumn), Me.dtIMP_088.ChkLst_TraPagheYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_TraPagheYesColumn), value, Me.dtIMP_088.ChkLst_TraPagheYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraPagheNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_TraPagheNoColumn), Me.dtIMP_088.ChkLst_TraPagheNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_TraPagheNoColumn), value, Me.dtIMP_088.ChkLst_TraPagheNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraPagheUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_TraPagheUnNecColumn), Me.dtIMP_088.ChkLst_TraPagheUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_TraPagheUnNecColumn), value, Me.dtIMP_088.ChkLst_TraPagheUnNecColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Pair following the TraPaghe triple, stored as text.
        ''' </summary>
        Public Property Var_DataPaghe() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Var_DataPagheColumn), Me.dtIMP_088.Var_DataPagheColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.Var_DataPagheColumn), value, Me.dtIMP_088.Var_DataPagheColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_OraPaghe() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Var_OraPagheColumn), Me.dtIMP_088.Var_OraPagheColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.Var_OraPagheColumn), value, Me.dtIMP_088.Var_OraPagheColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' TraUni triple. Unlike the other prefixed groups after TraVer, it has no Var_ pair after
        ''' it in this class.
        ''' </summary>
        Public Property ChkLst_TraUniYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_TraUniYesColumn), Me.dtIMP_088.ChkLst_TraUniYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_TraUniYesColumn), value, Me.dtIMP_088.ChkLst_TraUniYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraUniNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_TraUniNoColumn), Me.dtIMP_088.ChkLst_TraUniNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_TraUniNoColumn), value, Me.dtIMP_088.ChkLst_TraUniNoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Last property of the row class. It closes the TraUni triple and follows the same
        ''' read-then-SetField pattern, so it also throws on a deleted row.
        ''' </summary>
        Public Property ChkLst_TraUniUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_TraUniUnNecColumn), Me.dtIMP_088.ChkLst_TraUniUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_088.ChkLst_TraUniUnNecColumn), value, Me.dtIMP_088.ChkLst_TraUniUnNecColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
