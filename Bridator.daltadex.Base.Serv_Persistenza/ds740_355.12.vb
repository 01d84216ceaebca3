' Exposes the columns of the table held in dt740_355 as strongly typed properties on its row
' class, so callers can read and write cells without indexing by name or casting. Each property
' looks up its column object on dt740_355, takes the row's current cell through the default
' indexer, and hands the cell, the column name and, for numeric reads, a flag to GetFieldlong,
' GetFieldString or SetField from DataRowBase. Numeric columns come as a read/write Long property
' plus a read-only overload that takes bolNegative. String columns have only the read/write form.
' With Option Strict Off, the Object returned by the indexer can be passed on without explicit
' casts.
Option Strict Off
Option Explicit On

Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.ComponentModel


Partial Public Class ds740_355
    Inherits DataSetBase
    Partial Public Class _740_355Row
        Inherits DataRowBase



    ''' <summary>
    ''' The getter resolves the column object on every access, so the cell read through Me(...) and
    ''' the name passed with it always refer to the same column. The hard-coded False is the only
    ''' difference from the bolNegative overload below, so F130_Periodo4 and F130_Periodo4(False)
    ''' make identical GetFieldlong calls and return the same value for the same row state.
    ''' </summary>
    Public Property F130_Periodo4() As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F130_Periodo4Column), Me.dt740_355.F130_Periodo4Column.ColumnName, False)
        End Get

        Set(ByVal value As Long)
            ' SetField receives the cell's current content as well as the new Long and the column
            ' name, so any comparison or conversion against the stored value happens in
            ' DataRowBase, not here.
            Me.SetField(Me(Me.dt740_355.F130_Periodo4Column), value, Me.dt740_355.F130_Periodo4Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' This read-only overload differs from the read/write property only by its Boolean parameter,
    ''' which is forwarded unchanged to GetFieldlong. Writes must go through the parameterless
    ''' property, because this overload has no setter.
    ''' </summary>
    Public ReadOnly Property F130_Periodo4(ByVal bolNegative As Boolean) As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F130_Periodo4Column), Me.dt740_355.F130_Periodo4Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Same getter and setter pattern as F130_Periodo4, bound to F130_Periodo3Column. When adding a
    ''' column, copy both the property and its bolNegative overload so reads stay symmetric.
    ''' </summary>
    Public Property F130_Periodo3() As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F130_Periodo3Column), Me.dt740_355.F130_Periodo3Column.ColumnName, False)
        End Get

        Set(ByVal value As Long)
            Me.SetField(Me(Me.dt740_355.F130_Periodo3Column), value, Me.dt740_355.F130_Periodo3Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Passing True here is the only way to call GetFieldlong on F130_Periodo3Column with a flag
    ''' other than False.
    ''' </summary>
    Public ReadOnly Property F130_Periodo3(ByVal bolNegative As Boolean) As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F130_Periodo3Column), Me.dt740_355.F130_Periodo3Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Reads and writes F130_Periodo2Column through the same DataRowBase helpers. The column name
    ''' argument is taken from the column object rather than typed as a literal, so renaming the
    ''' column on the table keeps this property in step.
    ''' </summary>
    Public Property F130_Periodo2() As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F130_Periodo2Column), Me.dt740_355.F130_Periodo2Column.ColumnName, False)
        End Get

        Set(ByVal value As Long)
            Me.SetField(Me(Me.dt740_355.F130_Periodo2Column), value, Me.dt740_355.F130_Periodo2Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F130_Periodo2(ByVal bolNegative As Boolean) As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F130_Periodo2Column), Me.dt740_355.F130_Periodo2Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Bound to F130_Periodo1Column. Its overload below forwards bolNegative exactly as the other
    ''' Periodo properties do.
    ''' </summary>
    Public Property F130_Periodo1() As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F130_Periodo1Column), Me.dt740_355.F130_Periodo1Column.ColumnName, False)
        End Get

        Set(ByVal value As Long)
            Me.SetField(Me(Me.dt740_355.F130_Periodo1Column), value, Me.dt740_355.F130_Periodo1Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F130_Periodo1(ByVal bolNegative As Boolean) As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F130_Periodo1Column), Me.dt740_355.F130_Periodo1Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Bound to F130_PerdNettaColumn. It is read as Long with the default False flag unless the
    ''' caller uses the overload.
    ''' </summary>
    Public Property F130_PerdNetta() As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F130_PerdNettaColumn), Me.dt740_355.F130_PerdNettaColumn.ColumnName, False)
        End Get

        Set(ByVal value As Long)
            Me.SetField(Me(Me.dt740_355.F130_PerdNettaColumn), value, Me.dt740_355.F130_PerdNettaColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F130_PerdNetta(ByVal bolNegative As Boolean) As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F130_PerdNettaColumn), Me.dt740_355.F130_PerdNettaColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Bound to F130_ReddImpColumn. The getter and setter both index the row with the same column
    ''' object, so a value written here is read back from the same cell.
    ''' </summary>
    Public Property F130_ReddImp() As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F130_ReddImpColumn), Me.dt740_355.F130_ReddImpColumn.ColumnName, False)
        End Get

        Set(ByVal value As Long)
            Me.SetField(Me(Me.dt740_355.F130_ReddImpColumn), value, Me.dt740_355.F130_ReddImpColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F130_ReddImp(ByVal bolNegative As Boolean) As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F130_ReddImpColumn), Me.dt740_355.F130_ReddImpColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Bound to F130_PerdNettaResColumn and follows the same Long pattern with a flagged read-only
    ''' overload.
    ''' </summary>
    Public Property F130_PerdNettaRes() As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F130_PerdNettaResColumn), Me.dt740_355.F130_PerdNettaResColumn.ColumnName, False)
        End Get

        Set(ByVal value As Long)
            Me.SetField(Me(Me.dt740_355.F130_PerdNettaResColumn), value, Me.dt740_355.F130_PerdNettaResColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F130_PerdNettaRes(ByVal bolNegative As Boolean) As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F130_PerdNettaResColumn), Me.dt740_355.F130_PerdNettaResColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' String columns go through GetFieldString, which takes no flag, so no bolNegative overload is
    ''' defined for them. The setter still uses the same SetField call as the Long properties, with
    ''' the String as the value.
    ''' </summary>
    Public Property F31_VarAumCod67() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_355.F31_VarAumCod67Column), Me.dt740_355.F31_VarAumCod67Column.ColumnName)
        End Get

        Set(ByVal value As String)
            Me.SetField(Me(Me.dt740_355.F31_VarAumCod67Column), value, Me.dt740_355.F31_VarAumCod67Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Paired with F31_VarAumCod67 above: the code is stored as String and this value as Long, in
    ''' separate columns that are read and written independently.
    ''' </summary>
    Public Property F31_VarAumVal67() As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F31_VarAumVal67Column), Me.dt740_355.F31_VarAumVal67Column.ColumnName, False)
        End Get

        Set(ByVal value As Long)
            Me.SetField(Me(Me.dt740_355.F31_VarAumVal67Column), value, Me.dt740_355.F31_VarAumVal67Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' The flagged read of F31_VarAumVal67. A caller wanting the same result as the plain getter
    ''' passes False.
    ''' </summary>
    Public ReadOnly Property F31_VarAumVal67(ByVal bolNegative As Boolean) As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F31_VarAumVal67Column), Me.dt740_355.F31_VarAumVal67Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' String column F31_VarAumCod69Column, read through GetFieldString and written through
    ''' SetField.
    ''' </summary>
    Public Property F31_VarAumCod69() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_355.F31_VarAumCod69Column), Me.dt740_355.F31_VarAumCod69Column.ColumnName)
        End Get

        Set(ByVal value As String)
            Me.SetField(Me(Me.dt740_355.F31_VarAumCod69Column), value, Me.dt740_355.F31_VarAumCod69Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Long counterpart of F31_VarAumCod69, with the usual False default on read.
    ''' </summary>
    Public Property F31_VarAumVal69() As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F31_VarAumVal69Column), Me.dt740_355.F31_VarAumVal69Column.ColumnName, False)
        End Get

        Set(ByVal value As Long)
            Me.SetField(Me(Me.dt740_355.F31_VarAumVal69Column), value, Me.dt740_355.F31_VarAumVal69Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F31_VarAumVal69(ByVal bolNegative As Boolean) As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F31_VarAumVal69Column), Me.dt740_355.F31_VarAumVal69Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' String column F55_VarDimCod29Column. Its Long partner follows as F55_VarDimVal29.
    ''' </summary>
    Public Property F55_VarDimCod29() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_355.F55_VarDimCod29Column), Me.dt740_355.F55_VarDimCod29Column.ColumnName)
        End Get

        Set(ByVal value As String)
            Me.SetField(Me(Me.dt740_355.F55_VarDimCod29Column), value, Me.dt740_355.F55_VarDimCod29Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Long column F55_VarDimVal29Column. The plain getter and the overload below share every
    ''' argument except the flag.
    ''' </summary>
    Public Property F55_VarDimVal29() As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal29Column), Me.dt740_355.F55_VarDimVal29Column.ColumnName, False)
        End Get

        Set(ByVal value As Long)
            Me.SetField(Me(Me.dt740_355.F55_VarDimVal29Column), value, Me.dt740_355.F55_VarDimVal29Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F55_VarDimVal29(ByVal bolNegative As Boolean) As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal29Column), Me.dt740_355.F55_VarDimVal29Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' String column F55_VarDimCod86Column, handled exactly like the other Cod properties.
    ''' </summary>
    Public Property F55_VarDimCod86() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_355.F55_VarDimCod86Column), Me.dt740_355.F55_VarDimCod86Column.ColumnName)
        End Get

        Set(ByVal value As String)
            Me.SetField(Me(Me.dt740_355.F55_VarDimCod86Column), value, Me.dt740_355.F55_VarDimCod86Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Long column F55_VarDimVal86Column with default False on read.
    ''' </summary>
    Public Property F55_VarDimVal86() As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal86Column), Me.dt740_355.F55_VarDimVal86Column.ColumnName, False)
        End Get

        Set(ByVal value As Long)
            Me.SetField(Me(Me.dt740_355.F55_VarDimVal86Column), value, Me.dt740_355.F55_VarDimVal86Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F55_VarDimVal86(ByVal bolNegative As Boolean) As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal86Column), Me.dt740_355.F55_VarDimVal86Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' String column F55_VarDimCod89Column.
    ''' </summary>
    Public Property F55_VarDimCod89() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_355.F55_VarDimCod89Column), Me.dt740_355.F55_VarDimCod89Column.ColumnName)
        End Get

        Set(ByVal value As String)
            Me.SetField(Me(Me.dt740_355.F55_VarDimCod89Column), value, Me.dt740_355.F55_VarDimCod89Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Long column F55_VarDimVal89Column. Its overload follows below.
    ''' </summary>
    Public Property F55_VarDimVal89() As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal89Column), Me.dt740_355.F55_VarDimVal89Column.ColumnName, False)
        End Get

        Set(ByVal value As Long)
            Me.SetField(Me(Me.dt740_355.F55_VarDimVal89Column), value, Me.dt740_355.F55_VarDimVal89Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F55_VarDimVal89(ByVal bolNegative As Boolean) As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F55_VarDimVal89Column), Me.dt740_355.F55_VarDimVal89Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Filler01 is a String column, so it has only the read/write form and no flagged read.
    ''' </summary>
    Public Property Filler01() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_355.Filler01Column), Me.dt740_355.Filler01Column.ColumnName)
        End Get

        Set(ByVal value As String)
            Me.SetField(Me(Me.dt740_355.Filler01Column), value, Me.dt740_355.Filler01Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Filler02 is a Long column and therefore also gets the read-only bolNegative overload below,
    ''' unlike Filler01.
    ''' </summary>
    Public Property Filler02() As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.Filler02Column), Me.dt740_355.Filler02Column.ColumnName, False)
        End Get

        Set(ByVal value As Long)
            Me.SetField(Me(Me.dt740_355.Filler02Column), value, Me.dt740_355.Filler02Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Forwards bolNegative to GetFieldlong for Filler02Column.
    ''' </summary>
    Public ReadOnly Property Filler02(ByVal bolNegative As Boolean) As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.Filler02Column), Me.dt740_355.Filler02Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' String column F31_VarAumCod70Column. Its Long partner is F31_VarAumVal70.
    ''' </summary>
    Public Property F31_VarAumCod70() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_355.F31_VarAumCod70Column), Me.dt740_355.F31_VarAumCod70Column.ColumnName)
        End Get

        Set(ByVal value As String)
            Me.SetField(Me(Me.dt740_355.F31_VarAumCod70Column), value, Me.dt740_355.F31_VarAumCod70Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Long column F31_VarAumVal70Column, read with False unless the overload is used.
    ''' </summary>
    Public Property F31_VarAumVal70() As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F31_VarAumVal70Column), Me.dt740_355.F31_VarAumVal70Column.ColumnName, False)
        End Get

        Set(ByVal value As Long)
            Me.SetField(Me(Me.dt740_355.F31_VarAumVal70Column), value, Me.dt740_355.F31_VarAumVal70Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F31_VarAumVal70(ByVal bolNegative As Boolean) As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F31_VarAumVal70Column), Me.dt740_355.F31_VarAumVal70Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' String column F31_VarAumCod71Column.
    ''' </summary>
    Public Property F31_VarAumCod71() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_355.F31_VarAumCod71Column), Me.dt740_355.F31_VarAumCod71Column.ColumnName)
        End Get

        Set(ByVal value As String)
            Me.SetField(Me(Me.dt740_355.F31_VarAumCod71Column), value, Me.dt740_355.F31_VarAumCod71Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Long column F31_VarAumVal71Column. Both accessors index the row with the same column object.
    ''' </summary>
    Public Property F31_VarAumVal71() As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F31_VarAumVal71Column), Me.dt740_355.F31_VarAumVal71Column.ColumnName, False)
        End Get

        Set(ByVal value As Long)
            Me.SetField(Me(Me.dt740_355.F31_VarAumVal71Column), value, Me.dt740_355.F31_VarAumVal71Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property F31_VarAumVal71(ByVal bolNegative As Boolean) As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.F31_VarAumVal71Column), Me.dt740_355.F31_VarAumVal71Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Filler04 is a String column, so it has only the read/write form.
    ''' </summary>
    Public Property Filler04() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_355.Filler04Column), Me.dt740_355.Filler04Column.ColumnName)
        End Get

        Set(ByVal value As String)
            Me.SetField(Me(Me.dt740_355.Filler04Column), value, Me.dt740_355.Filler04Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Filler05 is Long, so it has the flagged overload below, just as Filler02 does.
    ''' </summary>
    Public Property Filler05() As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.Filler05Column), Me.dt740_355.Filler05Column.ColumnName, False)
        End Get

        Set(ByVal value As Long)
            Me.SetField(Me(Me.dt740_355.Filler05Column), value, Me.dt740_355.Filler05Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property Filler05(ByVal bolNegative As Boolean) As Long
        Get
            Return Me.GetFieldlong(Me(Me.dt740_355.Filler05Column), Me.dt740_355.Filler05Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' String column F55_VarDimCod91Column, read through GetFieldString and written through
    ''' SetField like the other Cod properties.
    ''' </summary>
    Public Property F55_VarDimCod91() As String
        Get
            Return Me.GetFieldString(Me(Me.dt740_355.F55_VarDimCod91Column), Me.dt740_355.F55_VarDimCod91Column.ColumnName)
        End Get

        Set(ByVal value As String)
            Me.SetField(Me(Me.dt740_355.F55_VarDimCod91Column), value, Me.dt740_355.F55_VarDimCod91Column.ColumnName)
        End Set
    End Property


    End Class


End Class
