' Gives typed access to the cells of one table row inside the dataset's partial class. The nested
' row class wraps each column of dtIMP_072 with a property. Every read passes the cell's current
' value, taken from the row indexer, together with the column's name to the base row's
' GetFieldlong, GetFieldString or GetFieldShort. Every write hands the cell value, the new value
' and the name to SetField. Long columns get two reads: a parameterless one that passes False as
' the Boolean argument, and a read-only overload that forwards the caller's bolNegative, while
' writes go only through the parameterless form. The accessors declare no fields, so all data
' stays in the DataRow itself.
Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IMP_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-write Long accessor whose shape repeats for every Long column below, so a change to
        ''' how one Long column is read or written has to be made in each of them.
        ''' </summary>
        Public Overloads Property NoROLFiscDim() As Long
            Get
                ' Fetching the column object from dtIMP_072 both indexes the cell and supplies its
                ' ColumnName, so the name given to GetFieldlong always belongs to the cell being
                ' read. False is the fixed Boolean argument of this parameterless read.
                Return GetFieldlong(Me.Item(dtIMP_072.NoROLFiscDimColumn), dtIMP_072.NoROLFiscDimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField gets the cell's stored value first, then the new value, then the column
                ' name. For example, NoROLFiscDim = 1500 passes the current NoROLFiscDim cell,
                ' 1500 and that column's name.
                SetField(Me.Item(dtIMP_072.NoROLFiscDimColumn), value, dtIMP_072.NoROLFiscDimColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Differs from the parameterless read only in forwarding bolNegative instead of False, so
        ''' NoROLFiscDim(False) makes exactly the same GetFieldlong call as NoROLFiscDim. Being
        ''' ReadOnly, it cannot be assigned to.
        ''' </summary>
        Public Overloads ReadOnly Property NoROLFiscDim(ByVal bolNegative As Boolean) As Long
            Get
            ' Uses the same column object as the other read, so both overloads always target one
            ' cell.
            Return GetFieldlong(Me.Item(dtIMP_072.NoROLFiscDimColumn), dtIMP_072.NoROLFiscDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pair of reads and single write as NoROLFiscDim. Only the dtIMP_072 column differs,
        ''' and it is named twice per call, so both references must be kept on the same column when
        ''' editing.
        ''' </summary>
        Public Overloads Property ImpIndirEsPrec() As Long
            Get
                Return GetFieldlong(Me.Item(dtIMP_072.ImpIndirEsPrecColumn), dtIMP_072.ImpIndirEsPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' If the cell argument and the name argument came from different columns, SetField
                ' would receive a value and a name that do not belong together.
                SetField(Me.Item(dtIMP_072.ImpIndirEsPrecColumn), value, dtIMP_072.ImpIndirEsPrecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of ImpIndirEsPrec; passing True or False here is the only way a caller
        ''' changes the Boolean that GetFieldlong receives for this column.
        ''' </summary>
        Public Overloads ReadOnly Property ImpIndirEsPrec(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me.Item(dtIMP_072.ImpIndirEsPrecColumn), dtIMP_072.ImpIndirEsPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long accessor for CostiEsPrec, built on the same GetFieldlong/SetField pattern.
        ''' </summary>
        Public Overloads Property CostiEsPrec() As Long
            Get
                Return GetFieldlong(Me.Item(dtIMP_072.CostiEsPrecColumn), dtIMP_072.CostiEsPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dtIMP_072.CostiEsPrecColumn), value, dtIMP_072.CostiEsPrecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flagged overload; assignments must go through the parameterless CostiEsPrec.
        ''' </summary>
        Public Overloads ReadOnly Property CostiEsPrec(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me.Item(dtIMP_072.CostiEsPrecColumn), dtIMP_072.CostiEsPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The _04 suffix is part of the column's name in dtIMP_072, and the property uses the same
        ''' name.
        ''' </summary>
        Public Overloads Property QuoLeaseBk_04() As Long
            Get
                Return GetFieldlong(Me.Item(dtIMP_072.QuoLeaseBk_04Column), dtIMP_072.QuoLeaseBk_04Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' As with every setter here, only this one column object is passed to SetField.
                SetField(Me.Item(dtIMP_072.QuoLeaseBk_04Column), value, dtIMP_072.QuoLeaseBk_04Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property QuoLeaseBk_04(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me.Item(dtIMP_072.QuoLeaseBk_04Column), dtIMP_072.QuoLeaseBk_04Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long accessor for EntiFin99; the read passes False, as every parameterless Long read in
        ''' this row does.
        ''' </summary>
        Public Overloads Property EntiFin99() As Long
            Get
                Return GetFieldlong(Me.Item(dtIMP_072.EntiFin99Column), dtIMP_072.EntiFin99Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dtIMP_072.EntiFin99Column), value, dtIMP_072.EntiFin99Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards bolNegative unchanged to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property EntiFin99(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me.Item(dtIMP_072.EntiFin99Column), dtIMP_072.EntiFin99Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long accessor for SterilCoopDim, the last of the Long columns before the code/value
        ''' pairs.
        ''' </summary>
        Public Overloads Property SterilCoopDim() As Long
            Get
                Return GetFieldlong(Me.Item(dtIMP_072.SterilCoopDimColumn), dtIMP_072.SterilCoopDimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dtIMP_072.SterilCoopDimColumn), value, dtIMP_072.SterilCoopDimColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read for SterilCoopDim; its only difference from the plain read is the forwarded
        ''' Boolean.
        ''' </summary>
        Public Overloads ReadOnly Property SterilCoopDim(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me.Item(dtIMP_072.SterilCoopDimColumn), dtIMP_072.SterilCoopDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String accessor: GetFieldString takes no Boolean argument, so there is no second read
        ''' overload and the declaration omits Overloads.
        ''' </summary>
        Public Property VarDimCod01() As String
            Get
                Return GetFieldString(Me.Item(dtIMP_072.VarDimCod01Column), dtIMP_072.VarDimCod01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Assigning a string passes the current cell, the new text and the column name to
                ' SetField, the same helper the Long and Short setters call.
                SetField(Me.Item(dtIMP_072.VarDimCod01Column), value, dtIMP_072.VarDimCod01Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Value column matched to VarDimCod01 by suffix. Code and value live in separate columns
        ''' with separate setters, so writing one never passes the other column to SetField.
        ''' </summary>
        Public Overloads Property VarDimVal01() As Long
            Get
                Return GetFieldlong(Me.Item(dtIMP_072.VarDimVal01Column), dtIMP_072.VarDimVal01Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dtIMP_072.VarDimVal01Column), value, dtIMP_072.VarDimVal01Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of VarDimVal01, forwarding the caller's Boolean to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property VarDimVal01(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me.Item(dtIMP_072.VarDimVal01Column), dtIMP_072.VarDimVal01Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property VarDimCod02() As String
            Get
                Return GetFieldString(Me.Item(dtIMP_072.VarDimCod02Column), dtIMP_072.VarDimCod02Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtIMP_072.VarDimCod02Column), value, dtIMP_072.VarDimCod02Column.ColumnName)
            End Set
        End Property
        Public Overloads Property VarDimVal02() As Long
            Get
                Return GetFieldlong(Me.Item(dtIMP_072.VarDimVal02Column), dtIMP_072.VarDimVal02Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dtIMP_072.VarDimVal02Column), value, dtIMP_072.VarDimVal02Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property VarDimVal02(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me.Item(dtIMP_072.VarDimVal02Column), dtIMP_072.VarDimVal02Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Code column of the third pair; unlike the other pairs, it is followed by a Short flag
        ''' column before its value.
        ''' </summary>
        Public Property VarDimCod03() As String
            Get
                Return GetFieldString(Me.Item(dtIMP_072.VarDimCod03Column), dtIMP_072.VarDimCod03Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtIMP_072.VarDimCod03Column), value, dtIMP_072.VarDimCod03Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Short accessor read through GetFieldShort, which like GetFieldString takes no Boolean,
        ''' so FlagCod03 has a single read.
        ''' </summary>
        Public Property FlagCod03() As Short
            Get
                Return GetFieldShort(Me.Item(dtIMP_072.FlagCod03Column), dtIMP_072.FlagCod03Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Writing FlagCod03 = 1 passes the stored cell, 1 and the FlagCod03 column name to
                ' SetField.
                SetField(Me.Item(dtIMP_072.FlagCod03Column), value, dtIMP_072.FlagCod03Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Value of the third pair, read with False unless the flagged overload below is used.
        ''' </summary>
        Public Overloads Property VarDimVal03() As Long
            Get
                Return GetFieldlong(Me.Item(dtIMP_072.VarDimVal03Column), dtIMP_072.VarDimVal03Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dtIMP_072.VarDimVal03Column), value, dtIMP_072.VarDimVal03Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property VarDimVal03(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me.Item(dtIMP_072.VarDimVal03Column), dtIMP_072.VarDimVal03Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Pairs 04 to 08 repeat the 01 and 02 layout: a String code, then a Long value with two
        ''' reads.
        ''' </summary>
        Public Property VarDimCod04() As String
            Get
                Return GetFieldString(Me.Item(dtIMP_072.VarDimCod04Column), dtIMP_072.VarDimCod04Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtIMP_072.VarDimCod04Column), value, dtIMP_072.VarDimCod04Column.ColumnName)
            End Set
        End Property
        Public Overloads Property VarDimVal04() As Long
            Get
                Return GetFieldlong(Me.Item(dtIMP_072.VarDimVal04Column), dtIMP_072.VarDimVal04Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dtIMP_072.VarDimVal04Column), value, dtIMP_072.VarDimVal04Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property VarDimVal04(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me.Item(dtIMP_072.VarDimVal04Column), dtIMP_072.VarDimVal04Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property VarDimCod05() As String
            Get
                Return GetFieldString(Me.Item(dtIMP_072.VarDimCod05Column), dtIMP_072.VarDimCod05Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtIMP_072.VarDimCod05Column), value, dtIMP_072.VarDimCod05Column.ColumnName)
            End Set
        End Property
        Public Overloads Property VarDimVal05() As Long
            Get
                Return GetFieldlong(Me.Item(dtIMP_072.VarDimVal05Column), dtIMP_072.VarDimVal05Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dtIMP_072.VarDimVal05Column), value, dtIMP_072.VarDimVal05Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property VarDimVal05(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me.Item(dtIMP_072.VarDimVal05Column), dtIMP_072.VarDimVal05Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Code column of the sixth pair, same string pattern as VarDimCod01.
        ''' </summary>
        Public Property VarDimCod06() As String
            Get
                Return GetFieldString(Me.Item(dtIMP_072.VarDimCod06Column), dtIMP_072.VarDimCod06Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtIMP_072.VarDimCod06Column), value, dtIMP_072.VarDimCod06Column.ColumnName)
            End Set
        End Property
        Public Overloads Property VarDimVal06() As Long
            Get
                Return GetFieldlong(Me.Item(dtIMP_072.VarDimVal06Column), dtIMP_072.VarDimVal06Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dtIMP_072.VarDimVal06Column), value, dtIMP_072.VarDimVal06Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property VarDimVal06(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me.Item(dtIMP_072.VarDimVal06Column), dtIMP_072.VarDimVal06Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Code column of the seventh pair.
        ''' </summary>
        Public Property VarDimCod07() As String
            Get
                Return GetFieldString(Me.Item(dtIMP_072.VarDimCod07Column), dtIMP_072.VarDimCod07Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtIMP_072.VarDimCod07Column), value, dtIMP_072.VarDimCod07Column.ColumnName)
            End Set
        End Property
        Public Overloads Property VarDimVal07() As Long
            Get
                Return GetFieldlong(Me.Item(dtIMP_072.VarDimVal07Column), dtIMP_072.VarDimVal07Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dtIMP_072.VarDimVal07Column), value, dtIMP_072.VarDimVal07Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property VarDimVal07(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me.Item(dtIMP_072.VarDimVal07Column), dtIMP_072.VarDimVal07Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Code column of the eighth pair; suffixes then continue at 11.
        ''' </summary>
        Public Property VarDimCod08() As String
            Get
                Return GetFieldString(Me.Item(dtIMP_072.VarDimCod08Column), dtIMP_072.VarDimCod08Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtIMP_072.VarDimCod08Column), value, dtIMP_072.VarDimCod08Column.ColumnName)
            End Set
        End Property
        Public Overloads Property VarDimVal08() As Long
            Get
                Return GetFieldlong(Me.Item(dtIMP_072.VarDimVal08Column), dtIMP_072.VarDimVal08Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dtIMP_072.VarDimVal08Column), value, dtIMP_072.VarDimVal08Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property VarDimVal08(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me.Item(dtIMP_072.VarDimVal08Column), dtIMP_072.VarDimVal08Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each property names its column directly, so no loop or index produces these suffixes.
        ''' Adding a pair means adding both the dtIMP_072 column and its accessors here.
        ''' </summary>
        Public Property VarDimCod11() As String
            Get
                Return GetFieldString(Me.Item(dtIMP_072.VarDimCod11Column), dtIMP_072.VarDimCod11Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dtIMP_072.VarDimCod11Column), value, dtIMP_072.VarDimCod11Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long value for the pair with suffix 11, read and written like VarDimVal01.
        ''' </summary>
        Public Overloads Property VarDimVal11() As Long
            Get
                Return GetFieldlong(Me.Item(dtIMP_072.VarDimVal11Column), dtIMP_072.VarDimVal11Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dtIMP_072.VarDimVal11Column), value, dtIMP_072.VarDimVal11Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read for VarDimVal11.
        ''' </summary>
        Public Overloads ReadOnly Property VarDimVal11(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me.Item(dtIMP_072.VarDimVal11Column), dtIMP_072.VarDimVal11Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' VarDimCod12 is the last accessor in this row class and follows the same string pattern.
        ''' </summary>
        Public Property VarDimCod12() As String
            Get
                Return GetFieldString(Me.Item(dtIMP_072.VarDimCod12Column), dtIMP_072.VarDimCod12Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter passes the same VarDimCod12 column object for both the cell and the
                ' name, keeping them consistent.
                SetField(Me.Item(dtIMP_072.VarDimCod12Column), value, dtIMP_072.VarDimCod12Column.ColumnName)
            End Set
        End Property
    End Class

End Class
