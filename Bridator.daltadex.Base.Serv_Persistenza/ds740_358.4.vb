' Adds strongly typed accessors to a dataset row, and each accessor is bound to one column of the
' owning table, reached through dt740_358. String columns are read with GetFieldString and numeric
' columns with GetFieldlong. Every setter hands SetField the cell's current value, the new value
' and the column name. Each numeric column comes as a pair: a read-write property that always
' reads with the flag False, and a read-only overload of the same name that lets the caller choose
' the flag passed as bolNegative. Most columns form numbered code/value pairs: a String code
' column, then a Long value column with the same number.
Imports Bridator.Framework.Base.Serv_DefBase

Imports System
Imports System.Data

Partial Public Class ds740_358
    Inherits DataSetBase

    Partial Public Class _740_358Row

        Inherits DataRowBase

        ''' <summary>
        ''' Read-only overload taking the flag. The caller's bolNegative reaches GetFieldlong
        ''' unchanged, so whatever handling that helper applies to the flag is decided per call
        ''' rather than fixed by the property.
        ''' </summary>
        Public ReadOnly Property G10_UtiliSoggEstero(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell is read through the DataRow indexer with the DataColumn object, which
                ' must belong to this row's table. The column name is passed separately, so the
                ' base helper receives both the raw value and its name.
                Return MyBase.GetFieldlong(Me(Me.dt740_358.G10_UtiliSoggEsteroColumn), Me.dt740_358.G10_UtiliSoggEsteroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the code half of a pair. It is a String column, so it has no bolNegative
        ''' overload; only Long columns go through GetFieldlong.
        ''' </summary>
        Public Property G10_VarAumCod09 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_358.G10_VarAumCod09Column), Me.dt740_358.G10_VarAumCod09Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The first argument is the cell's current content read through the indexer, not
                ' the column itself. On a deleted row the indexer throws before SetField runs, so
                ' a setter fails there the same way a getter does.
                Me.SetField(Of String)(Me(Me.dt740_358.G10_VarAumCod09Column), value, Me.dt740_358.G10_VarAumCod09Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Plain read-write form of a numeric column. Reading it gives the same call as
        ''' G10_RedditoDaTrust(False), since both pass the same cell to GetFieldlong with that flag.
        ''' </summary>
        Public Property G10_RedditoDaTrust As Long
            Get
                ' This call omits the MyBase qualifier that the overload below uses. If a member
                ' named GetFieldlong were declared in this row class, this call would bind to it
                ' while the overload would still reach the base.
                Return GetFieldlong(Me(Me.dt740_358.G10_RedditoDaTrustColumn), Me.dt740_358.G10_RedditoDaTrustColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField(Of Long) receives the value already typed as Long. After assigning 150,
                ' reading the property sends that cell back through GetFieldlong with the flag
                ' False.
                Me.SetField(Of Long)(Me(Me.dt740_358.G10_RedditoDaTrustColumn), value, Me.dt740_358.G10_RedditoDaTrustColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' This overload shares its name with the property above. VB picks it only when an argument
        ''' is supplied, so G10_RedditoDaTrust(True) lands here while the bare name resolves to the
        ''' read-write form.
        ''' </summary>
        Public ReadOnly Property G10_RedditoDaTrust(ByVal bolNegative As Boolean) As Long
            Get
                ' It reads the same cell as the plain getter, so the two forms can differ only
                ' through the flag handed to GetFieldlong.
                Return MyBase.GetFieldlong(Me(Me.dt740_358.G10_RedditoDaTrustColumn), Me.dt740_358.G10_RedditoDaTrustColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Code column 10 is stored and read as text, with no sign option.
        ''' </summary>
        Public Property G10_VarAumCod10 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_358.G10_VarAumCod10Column), Me.dt740_358.G10_VarAumCod10Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_358.G10_VarAumCod10Column), value, Me.dt740_358.G10_VarAumCod10Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' For G10_RecRetiImprese this read-write form fixes the flag at False; a caller who needs
        ''' to choose the flag uses the overload below.
        ''' </summary>
        Public Property G10_RecRetiImprese As Long
            Get
                Return GetFieldlong(Me(Me.dt740_358.G10_RecRetiImpreseColumn), Me.dt740_358.G10_RecRetiImpreseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_358.G10_RecRetiImpreseColumn), value, Me.dt740_358.G10_RecRetiImpreseColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' It is selected only when called with an argument, e.g. G10_RecRetiImprese(True). It has
        ''' no setter, so writes always go through the parameterless name.
        ''' </summary>
        Public ReadOnly Property G10_RecRetiImprese(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_358.G10_RecRetiImpreseColumn), Me.dt740_358.G10_RecRetiImpreseColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Code column 11 is read and written as text through GetFieldString and SetField(Of
        ''' String).
        ''' </summary>
        Public Property G10_VarAumCod11 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_358.G10_VarAumCod11Column), Me.dt740_358.G10_VarAumCod11Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_358.G10_VarAumCod11Column), value, Me.dt740_358.G10_VarAumCod11Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This numeric column is read with the flag False by default; the matching overload below
        ''' exposes the flag.
        ''' </summary>
        Public Property G10_PlusvResidenzaEs As Long
            Get
                Return GetFieldlong(Me(Me.dt740_358.G10_PlusvResidenzaEsColumn), Me.dt740_358.G10_PlusvResidenzaEsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_358.G10_PlusvResidenzaEsColumn), value, Me.dt740_358.G10_PlusvResidenzaEsColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Passing False here makes the same GetFieldlong call as the plain property.
        ''' </summary>
        Public ReadOnly Property G10_PlusvResidenzaEs(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_358.G10_PlusvResidenzaEsColumn), Me.dt740_358.G10_PlusvResidenzaEsColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Pair 12 is the first whose code and value columns share one number; its value half is
        ''' G10_VarAumVal12 below.
        ''' </summary>
        Public Property G10_VarAumCod12 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_358.G10_VarAumCod12Column), Me.dt740_358.G10_VarAumCod12Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_358.G10_VarAumCod12Column), value, Me.dt740_358.G10_VarAumCod12Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The value half of pair 12 is a Long read with the flag False. Nothing in these
        ''' properties links it to G10_VarAumCod12, so code that wants both halves to describe one
        ''' entry must set both.
        ''' </summary>
        Public Property G10_VarAumVal12 As Long
            Get
                Return GetFieldlong(Me(Me.dt740_358.G10_VarAumVal12Column), Me.dt740_358.G10_VarAumVal12Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_358.G10_VarAumVal12Column), value, Me.dt740_358.G10_VarAumVal12Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Flag-taking overload of value 12; it is read-only like every overload here.
        ''' </summary>
        Public ReadOnly Property G10_VarAumVal12(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_358.G10_VarAumVal12Column), Me.dt740_358.G10_VarAumVal12Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Code half of pair 13. Each column of a pair is read and written on its own, so changing
        ''' one never touches the other.
        ''' </summary>
        Public Property G10_VarAumCod13 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_358.G10_VarAumCod13Column), Me.dt740_358.G10_VarAumCod13Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_358.G10_VarAumCod13Column), value, Me.dt740_358.G10_VarAumCod13Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Value half of pair 13, passed to GetFieldlong with False on every read.
        ''' </summary>
        Public Property G10_VarAumVal13 As Long
            Get
                Return GetFieldlong(Me(Me.dt740_358.G10_VarAumVal13Column), Me.dt740_358.G10_VarAumVal13Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_358.G10_VarAumVal13Column), value, Me.dt740_358.G10_VarAumVal13Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Overload for value 13; the caller's flag is forwarded unchanged.
        ''' </summary>
        Public ReadOnly Property G10_VarAumVal13(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_358.G10_VarAumVal13Column), Me.dt740_358.G10_VarAumVal13Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Code half of pair 14, written through SetField(Of String) like every code column.
        ''' </summary>
        Public Property G10_VarAumCod14 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_358.G10_VarAumCod14Column), Me.dt740_358.G10_VarAumCod14Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_358.G10_VarAumCod14Column), value, Me.dt740_358.G10_VarAumCod14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The property type is Long, so a caller converting a larger number into it gets an
        ''' OverflowException before the setter runs.
        ''' </summary>
        Public Property G10_VarAumVal14 As Long
            Get
                Return GetFieldlong(Me(Me.dt740_358.G10_VarAumVal14Column), Me.dt740_358.G10_VarAumVal14Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_358.G10_VarAumVal14Column), value, Me.dt740_358.G10_VarAumVal14Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Overload of value 14. It has no setter, so code that writes must use the parameterless
        ''' name.
        ''' </summary>
        Public ReadOnly Property G10_VarAumVal14(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_358.G10_VarAumVal14Column), Me.dt740_358.G10_VarAumVal14Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Code half of pair 15; its value is text, not a number.
        ''' </summary>
        Public Property G10_VarAumCod15 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_358.G10_VarAumCod15Column), Me.dt740_358.G10_VarAumCod15Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_358.G10_VarAumCod15Column), value, Me.dt740_358.G10_VarAumCod15Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Value half of pair 15: GetFieldlong with False on read, and SetField(Of Long) on write.
        ''' </summary>
        Public Property G10_VarAumVal15 As Long
            Get
                Return GetFieldlong(Me(Me.dt740_358.G10_VarAumVal15Column), Me.dt740_358.G10_VarAumVal15Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_358.G10_VarAumVal15Column), value, Me.dt740_358.G10_VarAumVal15Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Overload of value 15; G10_VarAumVal15(False) and the plain property make the same call.
        ''' </summary>
        Public ReadOnly Property G10_VarAumVal15(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_358.G10_VarAumVal15Column), Me.dt740_358.G10_VarAumVal15Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Code half of pair 16.
        ''' </summary>
        Public Property G10_VarAumCod16 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_358.G10_VarAumCod16Column), Me.dt740_358.G10_VarAumCod16Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_358.G10_VarAumCod16Column), value, Me.dt740_358.G10_VarAumCod16Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Value half of pair 16, following the same read-with-False, write-as-Long pattern.
        ''' </summary>
        Public Property G10_VarAumVal16 As Long
            Get
                Return GetFieldlong(Me(Me.dt740_358.G10_VarAumVal16Column), Me.dt740_358.G10_VarAumVal16Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_358.G10_VarAumVal16Column), value, Me.dt740_358.G10_VarAumVal16Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Flag-taking read of value 16.
        ''' </summary>
        Public ReadOnly Property G10_VarAumVal16(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_358.G10_VarAumVal16Column), Me.dt740_358.G10_VarAumVal16Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Code half of pair 17.
        ''' </summary>
        Public Property G10_VarAumCod17 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_358.G10_VarAumCod17Column), Me.dt740_358.G10_VarAumCod17Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_358.G10_VarAumCod17Column), value, Me.dt740_358.G10_VarAumCod17Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Value half of pair 17; assigning 0 stores 0 through SetField(Of Long), and reading it
        ''' back goes through GetFieldlong with False.
        ''' </summary>
        Public Property G10_VarAumVal17 As Long
            Get
                Return GetFieldlong(Me(Me.dt740_358.G10_VarAumVal17Column), Me.dt740_358.G10_VarAumVal17Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_358.G10_VarAumVal17Column), value, Me.dt740_358.G10_VarAumVal17Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Overload of value 17; the flag is the only thing that differs from the plain getter.
        ''' </summary>
        Public ReadOnly Property G10_VarAumVal17(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_358.G10_VarAumVal17Column), Me.dt740_358.G10_VarAumVal17Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Filler01 has the shape of a code column: text read through GetFieldString and written
        ''' through SetField(Of String).
        ''' </summary>
        Public Property Filler01 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_358.Filler01Column), Me.dt740_358.Filler01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_358.Filler01Column), value, Me.dt740_358.Filler01Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Filler02 follows the numeric pattern, with a read-write form fixed at False.
        ''' </summary>
        Public Property Filler02 As Long
            Get
                Return GetFieldlong(Me(Me.dt740_358.Filler02Column), Me.dt740_358.Filler02Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_358.Filler02Column), value, Me.dt740_358.Filler02Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Overload of Filler02 that lets the caller choose the flag.
        ''' </summary>
        Public ReadOnly Property Filler02(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_358.Filler02Column), Me.dt740_358.Filler02Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Pair numbering continues at 21 after the filler columns. Each property names its own
        ''' column in dt740_358, so the order of properties here has no effect on which cell they
        ''' touch.
        ''' </summary>
        Public Property G10_VarAumCod21 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_358.G10_VarAumCod21Column), Me.dt740_358.G10_VarAumCod21Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_358.G10_VarAumCod21Column), value, Me.dt740_358.G10_VarAumCod21Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Value half of pair 21, read with False by default.
        ''' </summary>
        Public Property G10_VarAumVal21 As Long
            Get
                Return GetFieldlong(Me(Me.dt740_358.G10_VarAumVal21Column), Me.dt740_358.G10_VarAumVal21Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_358.G10_VarAumVal21Column), value, Me.dt740_358.G10_VarAumVal21Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Overload of value 21.
        ''' </summary>
        Public ReadOnly Property G10_VarAumVal21(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_358.G10_VarAumVal21Column), Me.dt740_358.G10_VarAumVal21Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Code half of pair 22.
        ''' </summary>
        Public Property G10_VarAumCod22 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_358.G10_VarAumCod22Column), Me.dt740_358.G10_VarAumCod22Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_358.G10_VarAumCod22Column), value, Me.dt740_358.G10_VarAumCod22Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Value half of pair 22.
        ''' </summary>
        Public Property G10_VarAumVal22 As Long
            Get
                Return GetFieldlong(Me(Me.dt740_358.G10_VarAumVal22Column), Me.dt740_358.G10_VarAumVal22Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_358.G10_VarAumVal22Column), value, Me.dt740_358.G10_VarAumVal22Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Overload of value 22; the caller's bolNegative is forwarded as given.
        ''' </summary>
        Public ReadOnly Property G10_VarAumVal22(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_358.G10_VarAumVal22Column), Me.dt740_358.G10_VarAumVal22Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Code half of pair 24. The numbering goes on from 22 to 24, and since each property names
        ''' its column explicitly, no index arithmetic is involved.
        ''' </summary>
        Public Property G10_VarAumCod24 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_358.G10_VarAumCod24Column), Me.dt740_358.G10_VarAumCod24Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_358.G10_VarAumCod24Column), value, Me.dt740_358.G10_VarAumCod24Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Value half of pair 24, a Long column with the usual False default on read.
        ''' </summary>
        Public Property G10_VarAumVal24 As Long
            Get
                Return GetFieldlong(Me(Me.dt740_358.G10_VarAumVal24Column), Me.dt740_358.G10_VarAumVal24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_358.G10_VarAumVal24Column), value, Me.dt740_358.G10_VarAumVal24Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Overload of value 24.
        ''' </summary>
        Public ReadOnly Property G10_VarAumVal24(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_358.G10_VarAumVal24Column), Me.dt740_358.G10_VarAumVal24Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Code column 25 is read as text through GetFieldString.
        ''' </summary>
        Public Property G10_VarAumCod25 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_358.G10_VarAumCod25Column), Me.dt740_358.G10_VarAumCod25Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Like every setter here, it reads the current cell before calling SetField, so
                ' the column must belong to this row's table or the indexer throws.
                Me.SetField(Of String)(Me(Me.dt740_358.G10_VarAumCod25Column), value, Me.dt740_358.G10_VarAumCod25Column.ColumnName)
            End Set
        End Property

    End Class

End Class
