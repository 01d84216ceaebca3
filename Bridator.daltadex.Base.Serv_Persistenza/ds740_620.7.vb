' Exposes typed read and write access to the columns of one row of a DataSet built on DataSetBase,
' with a property for each column of the dt740_620 table. Every getter reads the raw cell through
' the DataRow indexer and hands it to a DataRowBase helper chosen by the property type:
' GetFieldlong for Int64, GetFieldShort for Int16 and GetFieldString for String. Every setter
' passes the current cell, the new value and the column name to SetField. Each Int64 column also
' has a read-only overload that forwards a caller-supplied bolNegative flag instead of False.
' Three Int16 code columns check the value against a fixed list before writing.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_620
Inherits DataSetBase
#Region "DataRows"
     Partial Public Class _740_620Row
        Inherits DataRowBase

        ''' <summary>
        ''' Int64 columns come in pairs: this read-write property always passes False as the flag,
        ''' and the overload below is the only way to pass True.
        ''' </summary>
        Public Property R10_Ese463() As Int64
            Get
                ' Me(column) reads the row's current version of the cell, so the conversion to
                ' Int64, including any handling of DBNull, happens inside GetFieldlong.
                Return GetFieldlong(Me(dt740_620.R10_Ese463Column), dt740_620.R10_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The current cell value is passed along with the new one, so SetField can compare
                ' or replace them itself; this property does no checking of its own.
                SetField(Me(dt740_620.R10_Ese463Column), Value, dt740_620.R10_Ese463Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload has no setter because VB cannot declare a parameterized write alongside
        ''' the parameterless property used for assignment; writes go through the property above.
        ''' </summary>
        Public ReadOnly Property R10_Ese463(ByVal bolNegative As Boolean) As Int64
            Get
                ' Uses the same column and name as the getter above, and differs only by
                ' forwarding bolNegative to GetFieldlong.
                Return GetFieldlong(Me(dt740_620.R10_Ese463Column), dt740_620.R10_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Follows the same Int64 pair pattern as R10_Ese463, bound to the R10_RedLav721 column.
        ''' </summary>
        Public Property R10_RedLav721() As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R10_RedLav721Column), dt740_620.R10_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt740_620.R10_RedLav721Column), Value, dt740_620.R10_RedLav721Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R10_RedLav721(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R10_RedLav721Column), dt740_620.R10_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Follows the same Int64 pair pattern, bound to R10_Bonus723.
        ''' </summary>
        Public Property R10_Bonus723() As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R10_Bonus723Column), dt740_620.R10_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt740_620.R10_Bonus723Column), Value, dt740_620.R10_Bonus723Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R10_Bonus723(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R10_Bonus723Column), dt740_620.R10_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Int16 columns read through GetFieldShort take no flag, so no bolNegative overload exists
        ''' for them.
        ''' </summary>
        Public Property R10_GGBonus726() As Int16
            Get
                Return GetFieldShort(Me(dt740_620.R10_GGBonus726Column), dt740_620.R10_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt740_620.R10_GGBonus726Column), Value, dt740_620.R10_GGBonus726Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String columns are read through GetFieldString and written without any validation.
        ''' </summary>
        Public Property R10_DaCU() As String
            Get
                Return GetFieldString(Me(dt740_620.R10_DaCUColumn), dt740_620.R10_DaCUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_620.R10_DaCUColumn), Value, dt740_620.R10_DaCUColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A coded column whose setter rejects any value outside a fixed set before it reaches
        ''' SetField.
        ''' </summary>
        Public Property R11_CodPen() As Int16
            Get
                Return GetFieldShort(Me(dt740_620.R11_CodPenColumn), dt740_620.R11_CodPenColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The check is a substring search on the decimal text, so only a value whose
                ' digits appear in the list passes. For example, 7 gives "7" and is accepted, 5
                ' gives "5" and is rejected, 10 gives "10" and is not found, and -1 gives "-1" and
                ' is not found.
                If Not "0|1|2|3|4|7|8|9".Contains(Value.ToString()) Then
                    ' On rejection the message box is shown and the setter returns without
                    ' throwing. The column keeps its previous value, and the caller gets no error
                    ' back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R11_CodPen della tabella 740_620", Value.ToString()))
                    Exit Property
                End If
                ' This point is reached only for 0, 1, 2, 3, 4, 7, 8 or 9.
                SetField(Me(dt740_620.R11_CodPenColumn), Value, _
                dt740_620.R11_CodPenColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same guarded pattern as R11_CodPen, with the allowed set narrowed to 0, 1 and 2.
        ''' </summary>
        Public Property R11_TfrAssente() As Int16
            Get
                Return GetFieldShort(Me(dt740_620.R11_TfrAssenteColumn), dt740_620.R11_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' For example, 2 gives "2" and is accepted, while 3 gives "3", which is not in
                ' "0|1|2", so the write is skipped.
                If Not "0|1|2".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R11_TfrAssente della tabella 740_620", Value.ToString()))
                    Exit Property
                End If
                SetField(Me(dt740_620.R11_TfrAssenteColumn), Value, _
                dt740_620.R11_TfrAssenteColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This String column is stored as given, with no list check, unlike the neighbouring code
        ''' columns.
        ''' </summary>
        Public Property R11_AzzGG() As String
            Get
                Return GetFieldString(Me(dt740_620.R11_AzzGGColumn), dt740_620.R11_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_620.R11_AzzGGColumn), Value, dt740_620.R11_AzzGGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This Int16 column has no range check, so any Int16, including a negative one, is passed
        ''' to SetField.
        ''' </summary>
        Public Property R11_GGTot() As Int16
            Get
                Return GetFieldShort(Me(dt740_620.R11_GGTotColumn), dt740_620.R11_GGTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt740_620.R11_GGTotColumn), Value, dt740_620.R11_GGTotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Int64 pair for R11_Redd, following the same pattern as the R10 columns.
        ''' </summary>
        Public Property R11_Redd() As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_ReddColumn), dt740_620.R11_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt740_620.R11_ReddColumn), Value, dt740_620.R11_ReddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R11_Redd(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_ReddColumn), dt740_620.R11_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Guarded Int16 column; 4 is absent from the allowed list, so setting 4 shows the message
        ''' and leaves the cell unchanged.
        ''' </summary>
        Public Property R11_ReddEsteri() As Int16
            Get
                Return GetFieldShort(Me(dt740_620.R11_ReddEsteriColumn), dt740_620.R11_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' For example, 5 gives "5" and is accepted, 4 gives "4" and is rejected, and 7
                ' gives "7" and is rejected.
                If Not "0|1|2|3|5|6".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R11_ReddEsteri della tabella 740_620", Value.ToString()))
                    Exit Property
                End If
                SetField(Me(dt740_620.R11_ReddEsteriColumn), Value, _
                dt740_620.R11_ReddEsteriColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Int64 pair for R11_Riten; the getter without the flag always passes False.
        ''' </summary>
        Public Property R11_Riten() As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_RitenColumn), dt740_620.R11_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt740_620.R11_RitenColumn), Value, dt740_620.R11_RitenColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R11_Riten(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_RitenColumn), dt740_620.R11_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Int64 pair for R11_RITA, with the same getter and overload structure.
        ''' </summary>
        Public Property R11_RITA() As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_RITAColumn), dt740_620.R11_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt740_620.R11_RITAColumn), Value, dt740_620.R11_RITAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R11_RITA(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_RITAColumn), dt740_620.R11_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Int64 pair for R11_AddReg.
        ''' </summary>
        Public Property R11_AddReg() As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_AddRegColumn), dt740_620.R11_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt740_620.R11_AddRegColumn), Value, dt740_620.R11_AddRegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R11_AddReg(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_AddRegColumn), dt740_620.R11_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Int64 pair for R11_Acc.
        ''' </summary>
        Public Property R11_Acc() As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_AccColumn), dt740_620.R11_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt740_620.R11_AccColumn), Value, dt740_620.R11_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R11_Acc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_AccColumn), dt740_620.R11_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Int64 pair for R11_SaldoAddCom.
        ''' </summary>
        Public Property R11_SaldoAddCom() As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_SaldoAddComColumn), dt740_620.R11_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt740_620.R11_SaldoAddComColumn), Value, dt740_620.R11_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R11_SaldoAddCom(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_SaldoAddComColumn), dt740_620.R11_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Int64 pair for R11_AccCor.
        ''' </summary>
        Public Property R11_AccCor() As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_AccCorColumn), dt740_620.R11_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt740_620.R11_AccCorColumn), Value, dt740_620.R11_AccCorColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R11_AccCor(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_AccCorColumn), dt740_620.R11_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Although this is an Int16 code column, its setter has no allowed-value list, so every
        ''' Int16 reaches SetField.
        ''' </summary>
        Public Property R11_CodTra390() As Int16
            Get
                Return GetFieldShort(Me(dt740_620.R11_CodTra390Column), dt740_620.R11_CodTra390Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt740_620.R11_CodTra390Column), Value, dt740_620.R11_CodTra390Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Int64 pair for R11_Tra391; each pair reads and writes only its own column.
        ''' </summary>
        Public Property R11_Tra391() As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_Tra391Column), dt740_620.R11_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt740_620.R11_Tra391Column), Value, dt740_620.R11_Tra391Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R11_Tra391(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_Tra391Column), dt740_620.R11_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Int64 pair for R11_QuoReddEse.
        ''' </summary>
        Public Property R11_QuoReddEse() As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_QuoReddEseColumn), dt740_620.R11_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt740_620.R11_QuoReddEseColumn), Value, dt740_620.R11_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R11_QuoReddEse(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_QuoReddEseColumn), dt740_620.R11_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' R11 counterpart of R10_Ese463, bound to its own column and built the same way.
        ''' </summary>
        Public Property R11_Ese463() As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_Ese463Column), dt740_620.R11_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt740_620.R11_Ese463Column), Value, dt740_620.R11_Ese463Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R11_Ese463(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_Ese463Column), dt740_620.R11_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' R11 counterpart of R10_RedLav721.
        ''' </summary>
        Public Property R11_RedLav721() As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_RedLav721Column), dt740_620.R11_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt740_620.R11_RedLav721Column), Value, dt740_620.R11_RedLav721Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R11_RedLav721(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_RedLav721Column), dt740_620.R11_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' R11 counterpart of R10_Bonus723.
        ''' </summary>
        Public Property R11_Bonus723() As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_Bonus723Column), dt740_620.R11_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt740_620.R11_Bonus723Column), Value, dt740_620.R11_Bonus723Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R11_Bonus723(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_620.R11_Bonus723Column), dt740_620.R11_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' R11 counterpart of R10_GGBonus726, an Int16 column with no flag overload and no
        ''' validation.
        ''' </summary>
        Public Property R11_GGBonus726() As Int16
            Get
                Return GetFieldShort(Me(dt740_620.R11_GGBonus726Column), dt740_620.R11_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt740_620.R11_GGBonus726Column), Value, dt740_620.R11_GGBonus726Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' R11 counterpart of R10_DaCU, a String column written without validation.
        ''' </summary>
        Public Property R11_DaCU() As String
            Get
                Return GetFieldString(Me(dt740_620.R11_DaCUColumn), dt740_620.R11_DaCUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_620.R11_DaCUColumn), Value, dt740_620.R11_DaCUColumn.ColumnName)
            End Set
        End Property
    End Class
#End Region
End Class
