' Typed accessors for one row class of the 740_103 dataset, each reading or writing a single
' column of the dt740_103 table on that row. Getters pass the row indexer's cell value and the
' column name to the DataRowBase helpers GetFieldlong or GetFieldString, and setters pass the
' cell, the new value and the column name to SetField. Each Long column gets two getters: a
' read/write property that passes False as bolNegative, and a read-only overload that lets the
' caller choose the flag. String code columns have only the plain read/write form. With Option
' Strict Off, the Object values from the row indexer can convert implicitly to the helpers'
' parameter types.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_103
    Inherits DataSetBase

    Partial Public Class _740_103Row
        Inherits DataRowBase

        ''' <summary>
        ''' Its getter always passes False for bolNegative, so reading FC16 gives the same result as
        ''' FC16(False). Writes go through SetField rather than assigning to Me(column) directly, so
        ''' whatever the base helper does on assignment applies to every set.
        ''' </summary>
        Public Property FC16() As Long
            Get
                ' Me(column) uses the DataRow indexer with a DataColumn. It returns the column's
                ' default-version value as Object, and a null cell comes back as DBNull.Value, so
                ' any null handling depends on GetFieldlong.
                Return GetFieldlong(Me(Me.dt740_103.FC16Column), Me.dt740_103.FC16Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The current cell value, the new value and the column name all go to SetField, so
                ' the helper can compare old with new or report by name. The value is not written
                ' to the row here.
                SetField(Me(Me.dt740_103.FC16Column), value, Me.dt740_103.FC16Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB lets a property be overloaded by its parameter list, so FC16 and FC16(flag) live side
        ''' by side. This form is read-only, so assignments must use the parameterless property.
        ''' </summary>
        Public ReadOnly Property FC16(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the only difference from the parameterless getter: the caller's
                ' bolNegative goes to GetFieldlong instead of the fixed False.
                Return GetFieldlong(Me(Me.dt740_103.FC16Column), Me.dt740_103.FC16Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FC17 follows the FC16 pattern exactly, with the same column passed as both cell and
        ''' name, so a rename only needs the table's column object to change.
        ''' </summary>
        Public Property FC17() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.FC17Column), Me.dt740_103.FC17Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_103.FC17Column), value, Me.dt740_103.FC17Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The read-only overload forwards the caller's flag, so FC17(False) and FC17 return the
        ''' same value.
        ''' </summary>
        Public ReadOnly Property FC17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.FC17Column), Me.dt740_103.FC17Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FC18 follows the same read/write pattern, and the Long type keeps the full 64-bit range
        ''' that GetFieldlong returns.
        ''' </summary>
        Public Property FC18() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.FC18Column), Me.dt740_103.FC18Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_103.FC18Column), value, Me.dt740_103.FC18Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read for FC18 has no setter, like the other bolNegative overloads.
        ''' </summary>
        Public ReadOnly Property FC18(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.FC18Column), Me.dt740_103.FC18Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code columns are read through GetFieldString with no bolNegative argument, so string
        ''' properties have no flagged overload.
        ''' </summary>
        Public Property VarAumCod01() As String
            Get
                ' The column object is looked up through dt740_103 on every call, both for the
                ' cell and for its ColumnName.
                Return GetFieldString(Me(Me.dt740_103.VarAumCod01Column), Me.dt740_103.VarAumCod01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_103.VarAumCod01Column), value, Me.dt740_103.VarAumCod01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarAumVal01 shares its numeric suffix with VarAumCod01. Both are separate columns on the
        ''' same row, and each is read and written on its own, with no check tying one to the other.
        ''' </summary>
        Public Property VarAumVal01() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal01Column), Me.dt740_103.VarAumVal01Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_103.VarAumVal01Column), value, Me.dt740_103.VarAumVal01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged getter for VarAumVal01 returns GetFieldlong's result for the caller's
        ''' bolNegative. The plain getter is fixed at False.
        ''' </summary>
        Public ReadOnly Property VarAumVal01(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal01Column), Me.dt740_103.VarAumVal01Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From suffix 02 onward, each code/value pair repeats the 01 shape: a string code, then a
        ''' Long value with a plain and a flagged read.
        ''' </summary>
        Public Property VarAumCod02() As String
            Get
                Return GetFieldString(Me(Me.dt740_103.VarAumCod02Column), Me.dt740_103.VarAumCod02Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_103.VarAumCod02Column), value, Me.dt740_103.VarAumCod02Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal02() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal02Column), Me.dt740_103.VarAumVal02Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Setting VarAumVal02 does not touch VarAumCod02. Callers that keep the pair
                ' consistent must set both.
                SetField(Me(Me.dt740_103.VarAumVal02Column), value, Me.dt740_103.VarAumVal02Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal02(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal02Column), Me.dt740_103.VarAumVal02Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod03() As String
            Get
                Return GetFieldString(Me(Me.dt740_103.VarAumCod03Column), Me.dt740_103.VarAumCod03Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_103.VarAumCod03Column), value, Me.dt740_103.VarAumCod03Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarAumVal03 is Long, so a value such as 3000000000, which is larger than Int32.MaxValue,
        ''' fits without overflow on the property side.
        ''' </summary>
        Public Property VarAumVal03() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal03Column), Me.dt740_103.VarAumVal03Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_103.VarAumVal03Column), value, Me.dt740_103.VarAumVal03Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal03(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal03Column), Me.dt740_103.VarAumVal03Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod04() As String
            Get
                Return GetFieldString(Me(Me.dt740_103.VarAumCod04Column), Me.dt740_103.VarAumCod04Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_103.VarAumCod04Column), value, Me.dt740_103.VarAumCod04Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal04() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal04Column), Me.dt740_103.VarAumVal04Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_103.VarAumVal04Column), value, Me.dt740_103.VarAumVal04Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal04(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal04Column), Me.dt740_103.VarAumVal04Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarAumCod05 reads and writes plain strings. A DBNull cell is passed to GetFieldString as
        ''' is.
        ''' </summary>
        Public Property VarAumCod05() As String
            Get
                Return GetFieldString(Me(Me.dt740_103.VarAumCod05Column), Me.dt740_103.VarAumCod05Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_103.VarAumCod05Column), value, Me.dt740_103.VarAumCod05Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal05() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal05Column), Me.dt740_103.VarAumVal05Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_103.VarAumVal05Column), value, Me.dt740_103.VarAumVal05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The bolNegative overload for VarAumVal05 passes its flag straight through without
        ''' changing it.
        ''' </summary>
        Public ReadOnly Property VarAumVal05(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal05Column), Me.dt740_103.VarAumVal05Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod06() As String
            Get
                Return GetFieldString(Me(Me.dt740_103.VarAumCod06Column), Me.dt740_103.VarAumCod06Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_103.VarAumCod06Column), value, Me.dt740_103.VarAumCod06Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal06() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal06Column), Me.dt740_103.VarAumVal06Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_103.VarAumVal06Column), value, Me.dt740_103.VarAumVal06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal06(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal06Column), Me.dt740_103.VarAumVal06Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarAumCod07 begins the seventh pair. Each pair maps to its own VarAumCodNN and
        ''' VarAumValNN columns, picked by a two-digit suffix in the column property name.
        ''' </summary>
        Public Property VarAumCod07() As String
            Get
                Return GetFieldString(Me(Me.dt740_103.VarAumCod07Column), Me.dt740_103.VarAumCod07Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_103.VarAumCod07Column), value, Me.dt740_103.VarAumCod07Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal07() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal07Column), Me.dt740_103.VarAumVal07Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_103.VarAumVal07Column), value, Me.dt740_103.VarAumVal07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal07(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal07Column), Me.dt740_103.VarAumVal07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod08() As String
            Get
                Return GetFieldString(Me(Me.dt740_103.VarAumCod08Column), Me.dt740_103.VarAumCod08Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_103.VarAumCod08Column), value, Me.dt740_103.VarAumCod08Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarAumVal08 passes the same column object as both the indexer key and the ColumnName
        ''' source. A mismatch here would read one column while the helper reports another.
        ''' </summary>
        Public Property VarAumVal08() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal08Column), Me.dt740_103.VarAumVal08Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_103.VarAumVal08Column), value, Me.dt740_103.VarAumVal08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal08(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal08Column), Me.dt740_103.VarAumVal08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod09() As String
            Get
                Return GetFieldString(Me(Me.dt740_103.VarAumCod09Column), Me.dt740_103.VarAumCod09Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_103.VarAumCod09Column), value, Me.dt740_103.VarAumCod09Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal09() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal09Column), Me.dt740_103.VarAumVal09Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_103.VarAumVal09Column), value, Me.dt740_103.VarAumVal09Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal09(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal09Column), Me.dt740_103.VarAumVal09Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The two-digit suffix continues past 09 as 10, so the names stay in the same order as the
        ''' columns.
        ''' </summary>
        Public Property VarAumCod10() As String
            Get
                Return GetFieldString(Me(Me.dt740_103.VarAumCod10Column), Me.dt740_103.VarAumCod10Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_103.VarAumCod10Column), value, Me.dt740_103.VarAumCod10Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal10() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal10Column), Me.dt740_103.VarAumVal10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_103.VarAumVal10Column), value, Me.dt740_103.VarAumVal10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal10Column), Me.dt740_103.VarAumVal10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod11() As String
            Get
                Return GetFieldString(Me(Me.dt740_103.VarAumCod11Column), Me.dt740_103.VarAumCod11Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_103.VarAumCod11Column), value, Me.dt740_103.VarAumCod11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The reads and writes for VarAumVal11 match the earlier value columns. Only the column
        ''' property referenced changes.
        ''' </summary>
        Public Property VarAumVal11() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal11Column), Me.dt740_103.VarAumVal11Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_103.VarAumVal11Column), value, Me.dt740_103.VarAumVal11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal11(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal11Column), Me.dt740_103.VarAumVal11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod12() As String
            Get
                Return GetFieldString(Me(Me.dt740_103.VarAumCod12Column), Me.dt740_103.VarAumCod12Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_103.VarAumCod12Column), value, Me.dt740_103.VarAumCod12Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal12() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal12Column), Me.dt740_103.VarAumVal12Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_103.VarAumVal12Column), value, Me.dt740_103.VarAumVal12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read for VarAumVal12 has no setter, like every bolNegative overload here.
        ''' </summary>
        Public ReadOnly Property VarAumVal12(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_103.VarAumVal12Column), Me.dt740_103.VarAumVal12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarAumCod13 is a read/write string using GetFieldString and SetField, like the other
        ''' code properties.
        ''' </summary>
        Public Property VarAumCod13() As String
            Get
                Return GetFieldString(Me(Me.dt740_103.VarAumCod13Column), Me.dt740_103.VarAumCod13Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' This setter passes the cell, the value and the name to SetField, in the same
                ' order as every other setter in the class.
                SetField(Me(Me.dt740_103.VarAumCod13Column), value, Me.dt740_103.VarAumCod13Column.ColumnName)
            End Set
        End Property

    End Class

End Class
