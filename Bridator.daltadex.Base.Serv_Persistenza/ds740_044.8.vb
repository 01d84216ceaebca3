' Gives typed read and write access to the columns of one row in the ds740_044 dataset. Each
' property indexes the row with a column object taken from the row's dt740_044 table reference. It
' then passes that raw value and the column's name to helpers inherited from DataRowBase:
' GetFieldString for text columns, GetFieldlong for whole-number columns, and SetField for every
' assignment. Most Long columns also have a read-only overload that takes a Boolean flag, while
' the plain getter always passes False. The only state involved is the row itself and its table
' reference, so properties can be used in any order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_044
    Inherits DataSetBase


    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_044Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' Codes and values come in numbered pairs (54, 55, 56, 57, 99): each VarDimCod property is
        ''' a String column, and the VarDimVal property with the same number is a Long column using
        ''' the same access pattern.
        ''' </summary>
        Public Overloads Property VarDimCod54() As String
            Get
                ' The indexer Me(column) returns the stored Object for this row. GetFieldString
                ' gets that object plus the column name, so turning DBNull or other raw content
                ' into a String is left to the inherited helper.
                Return Me.GetFieldString(Me(Me.dt740_044.VarDimCod54Column), Me.dt740_044.VarDimCod54Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes go through SetField rather than assigning the indexer directly, so
                ' whatever handling the base class applies runs for every column set here; the
                ' column name travels with the value.
                Me.SetField(Me(Me.dt740_044.VarDimCod54Column), Value, Me.dt740_044.VarDimCod54Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long column paired with VarDimCod54. Reading this property gives the same result as
        ''' VarDimVal54(False) on the same row.
        ''' </summary>
        Public Overloads Property VarDimVal54() As Long
            Get
                ' The third argument is fixed at False here; only the read-only overload below
                ' lets a caller pass True.
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal54Column), Me.dt740_044.VarDimVal54Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long is handed to SetField together with the same column and name the
                ' getters use, so a value written here is what both getter forms read back.
                Me.SetField(Me(Me.dt740_044.VarDimVal54Column), Value, Me.dt740_044.VarDimVal54Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only because the Boolean only affects how the stored value is read; assignments
        ''' must go through the parameterless property. VB accepts the shared name because the
        ''' parameter lists differ.
        ''' </summary>
        Public Overloads ReadOnly Property VarDimVal54(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag is forwarded unchanged to GetFieldlong. For example,
                ' VarDimVal54(False) and VarDimVal54 match for one row, while what
                ' VarDimVal54(True) yields is decided inside GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal54Column), Me.dt740_044.VarDimVal54Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same shape as the 54 pair but bound to the 55 columns; a change to how codes are read
        ''' should be repeated across all five code properties to keep them consistent.
        ''' </summary>
        Public Overloads Property VarDimCod55() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_044.VarDimCod55Column), Me.dt740_044.VarDimCod55Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_044.VarDimCod55Column), Value, Me.dt740_044.VarDimCod55Column.ColumnName)
            End Set
        End Property
        Public Overloads Property VarDimVal55() As Long
            Get
                ' Reads the 55 value column with the flag fixed at False, mirroring VarDimVal54.
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal55Column), Me.dt740_044.VarDimVal55Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_044.VarDimVal55Column), Value, Me.dt740_044.VarDimVal55Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property VarDimVal55(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards the caller's flag for the 55 value column exactly as the 54 overload
                ' does.
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal55Column), Me.dt740_044.VarDimVal55Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property VarDimCod56() As String
            Get
                ' Third code column; the column object supplies both the index into the row and
                ' the name passed to the helper, so the two can never disagree.
                Return Me.GetFieldString(Me(Me.dt740_044.VarDimCod56Column), Me.dt740_044.VarDimCod56Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_044.VarDimCod56Column), Value, Me.dt740_044.VarDimCod56Column.ColumnName)
            End Set
        End Property
        Public Overloads Property VarDimVal56() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal56Column), Me.dt740_044.VarDimVal56Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Setter for the 56 value; no range check happens in this class, so any bounds are
                ' up to SetField or the column definition.
                Me.SetField(Me(Me.dt740_044.VarDimVal56Column), Value, Me.dt740_044.VarDimVal56Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property VarDimVal56(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal56Column), Me.dt740_044.VarDimVal56Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Fourth code/value pair, identical in structure to the ones above.
        ''' </summary>
        Public Overloads Property VarDimCod57() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_044.VarDimCod57Column), Me.dt740_044.VarDimCod57Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_044.VarDimCod57Column), Value, Me.dt740_044.VarDimCod57Column.ColumnName)
            End Set
        End Property
        Public Overloads Property VarDimVal57() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal57Column), Me.dt740_044.VarDimVal57Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_044.VarDimVal57Column), Value, Me.dt740_044.VarDimVal57Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property VarDimVal57(ByVal bolNegative As Boolean) As Long
            Get
                ' Flag-taking read of the 57 value; like the others it has no setter.
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal57Column), Me.dt740_044.VarDimVal57Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Numbering jumps from 57 to 99 here, but the accessors are built the same way; only the
        ''' column objects differ.
        ''' </summary>
        Public Overloads Property VarDimCod99() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_044.VarDimCod99Column), Me.dt740_044.VarDimCod99Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_044.VarDimCod99Column), Value, Me.dt740_044.VarDimCod99Column.ColumnName)
            End Set
        End Property
        Public Overloads Property VarDimVal99() As Long
            Get
                ' Plain read of the 99 value; the same as VarDimVal99(False).
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal99Column), Me.dt740_044.VarDimVal99Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_044.VarDimVal99Column), Value, Me.dt740_044.VarDimVal99Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property VarDimVal99(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal99Column), Me.dt740_044.VarDimVal99Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' From here on the properties are Long columns with no String code partner. Each keeps the
        ''' getter, setter and flag-overload shape seen above.
        ''' </summary>
        Public Overloads Property TotAltriCompNeg() As Long
            Get
                ' The column is looked up through dt740_044 on every access, so that reference
                ' must point to a table that exposes TotAltriCompNegColumn, or the lookup fails
                ' before GetFieldlong runs.
                Return Me.GetFieldlong(Me(Me.dt740_044.TotAltriCompNegColumn), Me.dt740_044.TotAltriCompNegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_044.TotAltriCompNegColumn), Value, Me.dt740_044.TotAltriCompNegColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotAltriCompNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.TotAltriCompNegColumn), Me.dt740_044.TotAltriCompNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long column with the usual three accessors; writes and both reads share one column
        ''' object.
        ''' </summary>
        Public Overloads Property BonusCap() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.BonusCapColumn), Me.dt740_044.BonusCapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_044.BonusCapColumn), Value, Me.dt740_044.BonusCapColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property BonusCap(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing False here gives the same number as the parameterless BonusCap getter.
                Return Me.GetFieldlong(Me(Me.dt740_044.BonusCapColumn), Me.dt740_044.BonusCapColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The suffix is part of the column name as declared on dt740_044 and must match that
        ''' table's property exactly.
        ''' </summary>
        Public Overloads Property PatentBox_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PatentBox_c2Column), Me.dt740_044.PatentBox_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_044.PatentBox_c2Column), Value, Me.dt740_044.PatentBox_c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property PatentBox_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PatentBox_c2Column), Me.dt740_044.PatentBox_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same read/write/flag pattern, applied to the Documentazione column.
        ''' </summary>
        Public Overloads Property Documentazione() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.DocumentazioneColumn), Me.dt740_044.DocumentazioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_044.DocumentazioneColumn), Value, Me.dt740_044.DocumentazioneColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Documentazione(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.DocumentazioneColumn), Me.dt740_044.DocumentazioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long column; its plain getter calls GetFieldlong with the flag False, like the others.
        ''' </summary>
        Public Overloads Property EsNaviPescaC3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.EsNaviPescaC3Column), Me.dt740_044.EsNaviPescaC3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_044.EsNaviPescaC3Column), Value, Me.dt740_044.EsNaviPescaC3Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property EsNaviPescaC3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.EsNaviPescaC3Column), Me.dt740_044.EsNaviPescaC3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same accessor set for the NaviRegrInt column.
        ''' </summary>
        Public Overloads Property NaviRegrInt() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.NaviRegrIntColumn), Me.dt740_044.NaviRegrIntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_044.NaviRegrIntColumn), Value, Me.dt740_044.NaviRegrIntColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NaviRegrInt(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.NaviRegrIntColumn), Me.dt740_044.NaviRegrIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The setter stores the value with SetField under the NaviCrocieraColumn name; both
        ''' getters read that same slot.
        ''' </summary>
        Public Overloads Property NaviCrociera() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.NaviCrocieraColumn), Me.dt740_044.NaviCrocieraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_044.NaviCrocieraColumn), Value, Me.dt740_044.NaviCrocieraColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property NaviCrociera(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.NaviCrocieraColumn), Me.dt740_044.NaviCrocieraColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long column with the standard read, write and flag-read forms.
        ''' </summary>
        Public Overloads Property ReddAttTrasf() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddAttTrasfColumn), Me.dt740_044.ReddAttTrasfColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_044.ReddAttTrasfColumn), Value, Me.dt740_044.ReddAttTrasfColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ReddAttTrasf(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddAttTrasfColumn), Me.dt740_044.ReddAttTrasfColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Plain getter and setter over ReddDetTOTColumn. The read-only overload that follows
        ''' differs only in forwarding the caller's flag.
        ''' </summary>
        Public Overloads Property ReddDetTOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddDetTOTColumn), Me.dt740_044.ReddDetTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_044.ReddDetTOTColumn), Value, Me.dt740_044.ReddDetTOTColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ReddDetTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddDetTOTColumn), Me.dt740_044.ReddDetTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Separate column from TotAltriCompNeg above. Each has its own column object, so writing
        ''' one never changes the other.
        ''' </summary>
        Public Overloads Property TotCompNeg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.TotCompNegColumn), Me.dt740_044.TotCompNegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_044.TotCompNegColumn), Value, Me.dt740_044.TotCompNegColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotCompNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.TotCompNegColumn), Me.dt740_044.TotCompNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long column read through GetFieldlong. Nothing in this class computes the value from
        ''' other columns; it holds whatever was last set or loaded.
        ''' </summary>
        Public Overloads Property Differenza() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.DifferenzaColumn), Me.dt740_044.DifferenzaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_044.DifferenzaColumn), Value, Me.dt740_044.DifferenzaColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Differenza(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.DifferenzaColumn), Me.dt740_044.DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' First of the ReddPart group (c1, c2, c3, c3a). Each member of the group is bound to its
        ''' own suffixed column.
        ''' </summary>
        Public Overloads Property ReddPart_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c1Column), Me.dt740_044.ReddPart_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_044.ReddPart_c1Column), Value, Me.dt740_044.ReddPart_c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ReddPart_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c1Column), Me.dt740_044.ReddPart_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property ReddPart_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c2Column), Me.dt740_044.ReddPart_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_044.ReddPart_c2Column), Value, Me.dt740_044.ReddPart_c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ReddPart_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c2Column), Me.dt740_044.ReddPart_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Third ReddPart column; both the plain and the flag-taking getter read the same stored
        ''' value and differ only in the flag passed.
        ''' </summary>
        Public Overloads Property ReddPart_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c3Column), Me.dt740_044.ReddPart_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_044.ReddPart_c3Column), Value, Me.dt740_044.ReddPart_c3Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ReddPart_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c3Column), Me.dt740_044.ReddPart_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Last of the ReddPart group. Its getter reads with the flag fixed at False, and its
        ''' setter writes through SetField like every other column here.
        ''' </summary>
        Public Overloads Property ReddPart_c3a() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c3aColumn), Me.dt740_044.ReddPart_c3aColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_044.ReddPart_c3aColumn), Value, Me.dt740_044.ReddPart_c3aColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
